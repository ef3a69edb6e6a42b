Partial Public Class clsPartG

#Region "V5 builders"
    ''' <summary>
    ''' V5 rows for the service tax arrears paid in cash (G1): six periods and the total for monthly returns, the two quarters (AprOct, JulJan) and the total otherwise.
    ''' </summary>
    Public Function V5_getRevCashArrears() As V5.T_GENERAL_DATA_ONE()
        ' The list is created before the Try so the Catch can still return it. The method
        ' therefore never returns Nothing; at worst the caller gets an empty array.
        Dim items As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            ' A new instance is assigned before each row is filled. The list holds references, so
            ' reusing one object would leave every slot showing the last row's values.
            Dim item As V5.T_GENERAL_DATA_ONE = Nothing

            ' Only the Monthly value selects the seven-row layout. Every other value of
            ' m_ReturnUnitPeriod takes the three-row Else branch, including one that was never
            ' set.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    ' Period rows go in at indexes 0 to 5 in the order AprOct, MayNov, JunDec,
                    ' JulJan, AugFeb, SepMar, and the total is at index 6. A consumer reading rows
                    ' by position depends on this order.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 writes a whole number in the current culture with no decimals and no
                    ' group separators. For example, 2499.7 becomes "2500" and -12.7 becomes
                    ' "-13". If reading or formatting G1_First throws, this row is never added and
                    ' control reaches the Catch with an empty list.
                    .Value = G1_First.ToString("F0")
                End With
                ' Add comes after the With block, so a row whose Value fails to format is dropped
                ' rather than left half-filled.
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The total row leaves Duration at its default. DurationSpecified False keeps that
                ' default out of the output, so Description alone marks the row.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G1_Total is written as stored, not recomputed from the six period values.
                    ' With periods of 100, 200 and zeros and a G1_Total of 250, the total row
                    ' still says "250".
                    .Value = G1_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' In this branch G1_First goes to AprOct and G1_Second to JulJan. G1_Third through
                ' G1_Sixth are never read, so values left in them do not reach the output.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G1_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' On the normal path the array holds 7 rows for Monthly and 3 otherwise.
            Return items.ToArray
        Catch ex As Exception
            ' Under a debugger the message adds the stack trace and uses the Error icon. The
            ' OKCancel result is not read, so both buttons lead to the same return.
            If System.Diagnostics.Debugger.IsAttached Then
                ' In the format string, {0} is the line break, {1} the label, {2} the exception
                ' message and {3} the stack trace. The message therefore has three lines: the
                ' label, "Err: …" and "Stack: …".
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getRevCashArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getRevCashArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Here the exception ends at this point instead of being rethrown as in
            ' V5_getTotalOtherPaids. The caller gets only the rows added before the failure: if
            ' G1_Third throws in the monthly branch, that is AprOct and MayNov with no total. Only
            ' the length shows that the array is incomplete.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V5 rows for the service tax arrears paid by CENVAT credit (G2): six periods and the total for monthly returns, the two quarters (AprOct, JulJan) and the total otherwise.
    ''' </summary>
    Public Function V5_getRevCreditArrears() As V5.T_GENERAL_DATA_ONE()
        ' Built the same way as V5_getRevCashArrears but from the G2 fields. The list is declared
        ' outside the Try so the Catch can hand back whatever was collected.
        Dim items As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            ' The variable is filled anew for every row. Declared inside the Try, it is not
            ' visible in the Catch.
            Dim item As V5.T_GENERAL_DATA_ONE = Nothing

            ' Any value other than Monthly, including the enum's default, produces the shorter
            ' layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, a G2_First of 15000.25 is written as "15000"; the fraction is
                    ' rounded away, not kept.
                    .Value = G2_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' MayNov, JunDec, AugFeb and SepMar rows appear only in this monthly branch.
                    ' The quarterly layout below has no slot for G2_Second's monthly meaning.
                    .Value = G2_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The last row carries Description Total and no Duration. Setting
                ' DurationSpecified False keeps the unset enum value out of the serialized row.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G2_Total is taken as it is. If the period values add up to 900 and G2_Total
                    ' holds 1000, the output shows 900 spread over the periods and 1000 as the
                    ' total.
                    .Value = G2_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' The quarterly layout uses only G2_First (AprOct), G2_Second (JulJan) and
                ' G2_Total.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G2_Second lands in JulJan here but in MayNov in the monthly branch, so the
                    ' same field means a different period depending on m_ReturnUnitPeriod.
                    .Value = G2_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G2_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' Normal result: 7 rows when Monthly, 3 otherwise, with the total always last.
            Return items.ToArray
        Catch ex As Exception
            ' The debugger branch shows the stack trace; the other branch shows only the label and
            ' the exception message.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getRevCreditArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getRevCreditArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The caller receives the rows added before the failure, never Nothing. If G2_First
            ' throws, the array is empty.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V5 rows for the education cess arrears paid in cash (G3): six periods and the total for monthly returns, the two quarters (AprOct, JulJan) and the total otherwise.
    ''' </summary>
    Public Function V5_getEduCessCashArrears() As V5.T_GENERAL_DATA_ONE()
        ' Same shape as the other builders in this region, reading the G3 fields. The list lives
        ' outside the Try for the partial return in the Catch.
        Dim items As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim item As V5.T_GENERAL_DATA_ONE = Nothing

            ' The choice between seven and three rows depends only on this comparison; the G3
            ' values themselves do not affect it.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 rounds to a whole number, so 0.4 is written as "0" and 0.6 as "1". An
                    ' amount under one unit can therefore appear as zero.
                    .Value = G3_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The third monthly slot is JunDec, which follows MayNov and comes before
                    ' JulJan. That keeps the six monthly rows in the order their start months run.
                    .Value = G3_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The total row is built last in both branches, so it is always the final element.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is G3_Total as stored, with no check that it matches the period
                    ' rows above.
                    .Value = G3_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' Non-monthly output writes two period rows, AprOct and JulJan, and ignores
                ' G3_Third to G3_Sixth.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Here G3_Second is the JulJan value. Moving a row between branches changes
                    ' which period that field reports.
                    .Value = G3_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G3_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' The finished array has a fixed length per branch, 7 or 3, unless an exception cut it
            ' short.
            Return items.ToArray
        Catch ex As Exception
            ' Both message paths prefix the text with the method's label so the failing builder
            ' can be identified.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getEduCessCashArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessCashArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returning from the Catch means the exception is not passed up. A short array, for
            ' example 4 rows with no total if G3_Fifth fails in the monthly branch, is all that
            ' signals the error.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V5 rows for the education cess arrears paid by CENVAT credit (G4): six periods and the total for monthly returns, the two quarters (AprOct, JulJan) and the total otherwise.
    ''' </summary>
    Public Function V5_getEduCessCreditArrears() As V5.T_GENERAL_DATA_ONE()
        ' Reads the G4 fields into the same seven-or-three-row layout. The list is created first
        ' so the Catch has something to return.
        Dim items As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            ' Each row gets its own New instance before its fields are set; sharing one instance
            ' would repeat the last row's data in every slot.
            Dim item As V5.T_GENERAL_DATA_ONE = Nothing

            ' Monthly gets six period rows plus the total; any other unit period gets two plus the
            ' total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    ' DurationSpecified True is what makes the Duration value part of the output.
                    ' Without it the period would be dropped and the row could not be told apart
                    ' from the others.
                    .DurationSpecified = True
                    ' DescriptionSpecified False keeps the unset Description off period rows, so
                    ' only the total row carries one.
                    .DescriptionSpecified = False
                    ' For example, G4_First of 99.5001 becomes "100" and 99.4999 becomes "99".
                    .Value = G4_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The total row has no Duration assignment. With DurationSpecified False, whatever
                ' default the enum holds is not written.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The total comes straight from G4_Total. Changing a period field alone does
                    ' not change this row.
                    .Value = G4_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' In the quarterly branch only G4_First, G4_Second and G4_Total are used; the
                ' other four period fields are skipped.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G4_Second fills JulJan here, the second quarter slot, rather than MayNov as
                    ' in the monthly branch.
                    .Value = G4_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G4_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' Normal exit returns a new array copied from the list; later changes to the list do
            ' not affect it.
            Return items.ToArray
        Catch ex As Exception
            ' Debugger attached: full detail with the Error icon. Otherwise a short message with
            ' the Information icon.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getEduCessCreditArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessCreditArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The error is reported only through the message box; the caller still gets an array,
            ' possibly empty, and execution continues.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V5 rows for the secondary and higher education cess arrears paid in cash (G5): six periods and the total for monthly returns, the two quarters (AprOct, JulJan) and the total otherwise.
    ''' </summary>
    Public Function V5_getSHECCashArrears() As V5.T_GENERAL_DATA_ONE()
        ' Builds rows from the G5 fields in the shared layout. The list is declared before the Try
        ' so the Catch can return the rows gathered so far.
        Dim items As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim item As V5.T_GENERAL_DATA_ONE = Nothing

            ' The unit period is read once. If m_ReturnUnitPeriod changes while this runs, the
            ' branch already taken is kept.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G5_First becomes the AprOct row. For example, 7320.8 is written as "7321".
                    .Value = G5_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' MayNov is the second of the six monthly rows and exists only in this branch.
                    .Value = G5_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In the monthly branch, G5_Fourth fills JulJan, the same period that
                    ' G5_Second fills in the quarterly branch.
                    .Value = G5_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The total row is appended last. DescriptionSpecified True and DurationSpecified
                ' False make it carry Description instead of Duration.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G5_Total is not checked against the period rows; a mismatch passes through
                    ' to the output as it is.
                    .Value = G5_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' The else branch writes three rows: AprOct from G5_First, JulJan from G5_Second,
                ' then the total.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G5_Second is read here as the JulJan amount.
                    .Value = G5_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G5_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' The result is 7 or 3 rows in a fixed order, ending with the total.
            Return items.ToArray
        Catch ex As Exception
            ' The stack trace is shown only under a debugger; an end user sees the label and the
            ' exception message.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSHECCashArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' The label is joined to the message with a trailing space, producing for example
                ' "V5.getSHECCashArrears " followed by the exception text.
                MessageBox.Show("V5.getSHECCashArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The partial list is returned instead of rethrowing. A failure at G5_Sixth in the
            ' monthly branch yields 5 rows and no total.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V5 rows for the secondary and higher education cess arrears paid by CENVAT credit (G6): six periods and the total for monthly returns, the two quarters (AprOct, JulJan) and the total otherwise.
    ''' </summary>
    Public Function V5_getSHECCessCreditArrears() As V5.T_GENERAL_DATA_ONE()
        ' Same layout as the other V5 builders, fed from the G6 fields. The list is created
        ' outside the Try for the return in the Catch.
        Dim items As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            ' Item is reassigned to a new object for each row; the list keeps each object
            ' separately.
            Dim item As V5.T_GENERAL_DATA_ONE = Nothing

            ' Only Monthly yields all six period rows. Quarterly and any other value use the
            ' two-quarter layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The amount is rounded by F0. For example, 2.49 becomes "2" and 2.51 becomes
                    ' "3".
                    .Value = G6_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G6_Fourth is the JulJan amount only in this monthly layout.
                    .Value = G6_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' SepMar is the sixth and last period row; the total follows it.
                    .Value = G6_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' This row is the only one with a Description. Consumers can tell it apart by
                ' DescriptionSpecified being True.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G6_Total is written without being summed from G6_First through G6_Sixth.
                    .Value = G6_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' Two-row layout: G6_First goes to AprOct and G6_Second to JulJan. G6_Third
                ' through G6_Sixth are not read.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G6_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' A full result is 7 rows for Monthly and 3 otherwise.
            Return items.ToArray
        Catch ex As Exception
            ' Only the icon, the buttons and the presence of the stack trace differ between the
            ' two message branches. Both then return the same partial list.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSHECCessCreditArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSHECCessCreditArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The caller cannot tell a failure from success except by a shorter array; no
            ' exception leaves this method.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V5 rows for the amounts paid under section 73A (G7): six periods and the total for monthly returns, the two quarters (AprOct, JulJan) and the total otherwise.
    ''' </summary>
    Public Function V5_getSec73Amounts() As V5.T_GENERAL_DATA_ONE()
        ' Reads the G7 fields into the usual seven-or-three-row arrays. The list is created first
        ' so the Catch has it.
        Dim items As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            ' A new object per row; this local is not visible outside the Try.
            Dim item As V5.T_GENERAL_DATA_ONE = Nothing

            ' The same Monthly test as the other builders. Keeping the branches consistent across
            ' builders keeps the row counts of the groups aligned.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, G7_First of 0 is written as "0". An empty amount still produces
                    ' a row with a value.
                    .Value = G7_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G7_Second is MayNov here; in the quarterly branch the same field becomes
                    ' JulJan.
                    .Value = G7_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The closing total row uses Description Total and no Duration, so it is not
                ' mistaken for a period.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G7_Total is taken as it stands. If it is left at zero while the periods hold
                    ' amounts, the total row reads "0".
                    .Value = G7_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' The quarterly path produces AprOct, JulJan and the total, in that order.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G7_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' The normal path returns 7 or 3 elements.
            Return items.ToArray
        Catch ex As Exception
            ' The Error icon and the stack trace appear only with a debugger attached; otherwise
            ' the message is a single line.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSec73Amounts ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSec73Amounts " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The exception stops here. The rows added before the failure come back, and if the
            ' very first Value throws, the array is empty.
            Return items.ToArray
        End Try
    End Function

#End Region

#Region "V6 builders"
    ''' <summary>
    ''' V6 rows for the service tax arrears paid by CENVAT credit (G2), in the layout of V6_getRevCashArrears.
    ''' </summary>
    Friend Function V6_getRevCreditArrears() As V6.T_GENERAL_DATA_ONE()
        ' Builds the V6 type from the same G2 fields that V5_getRevCreditArrears reads, so both
        ' formats carry identical values for the same object state.
        Dim items As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            ' One new V6 instance per row; reusing one object would make all list entries
            ' identical.
            Dim item As V6.T_GENERAL_DATA_ONE = Nothing

            ' The branch and row counts match the V5 builders: 7 rows for Monthly, 3 otherwise.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    ' The Duration values come from the V6 enum. They are separate from the V5
                    ' enum even though the member names are the same.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 rounding applies here too. For example, 450.5001 becomes "451".
                    .Value = G2_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The total row is marked only by Description, because DurationSpecified is False.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G2_Total is written as given, the same value the V5 builder writes.
                    .Value = G2_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' Quarterly: G2_First to AprOct and G2_Second to JulJan; the remaining period
                ' fields are unused.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G2_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' Normal exit returns the full array, with the total at the last index.
            Return items.ToArray
        Catch ex As Exception
            ' Messages use a "V6." prefix so they can be told apart from the V5 builder's.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getRevCreditArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getRevCreditArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the V5 builders, the Catch returns the partial list instead of rethrowing.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V6 rows for the education cess arrears paid in cash (G3), in the layout of V6_getRevCashArrears.
    ''' </summary>
    Friend Function V6_getEduCessCashArrears() As V6.T_GENERAL_DATA_ONE()
        ' The V6 counterpart for the G3 fields. The list is declared first so the Catch can return
        ' it.
        Dim items As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            Dim item As V6.T_GENERAL_DATA_ONE = Nothing

            ' Any value other than Monthly takes the three-row layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, G3_First of 120.49 is written as "120".
                    .Value = G3_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G3_Fourth is the monthly JulJan value; in the quarterly branch JulJan comes
                    ' from G3_Second instead.
                    .Value = G3_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The final row carries Description Total and leaves out Duration.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G3_Total is not derived from the six rows above.
                    .Value = G3_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' Three rows: AprOct, JulJan, total.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G3_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' The array is 7 or 3 long when nothing throws.
            Return items.ToArray
        Catch ex As Exception
            ' The stack trace is shown only while debugging.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessCashArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessCashArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure the caller gets the rows built so far, for example one row if G3_Second
            ' throws in either branch.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V6 rows for the education cess arrears paid by CENVAT credit (G4), in the layout of V6_getRevCashArrears.
    ''' </summary>
    Friend Function V6_getEduCessCreditArrears() As V6.T_GENERAL_DATA_ONE()
        ' V6 rows from the G4 fields, built exactly like the other V6 builders. The list is
        ' declared before the Try.
        Dim items As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            Dim item As V6.T_GENERAL_DATA_ONE = Nothing

            ' Monthly gets six period rows; other unit periods get two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 rounds to a whole number. For example, 3333.33 becomes "3333".
                    .Value = G4_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Sixth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    ' Description Total identifies this row; DurationSpecified False keeps the
                    ' unassigned Duration out.
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G4_Total is written unchanged, whatever the period values add up to.
                    .Value = G4_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' Only G4_First, G4_Second and G4_Total are read on this path.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G4_Second is the JulJan quarter here.
                    .Value = G4_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G4_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' Normal exit: the total is always the last element.
            Return items.ToArray
        Catch ex As Exception
            ' Debugger attached: Error icon and stack trace. Otherwise: Information icon and
            ' message only.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessCreditArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessCreditArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The exception is swallowed. A failure at G4_Total leaves 6 rows in the monthly case
            ' or 2 otherwise, with no total.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V6 rows for the secondary and higher education cess arrears paid in cash (G5), in the layout of V6_getRevCashArrears.
    ''' </summary>
    Friend Function V6_getSHECCashArrears() As V6.T_GENERAL_DATA_ONE()
        ' V6 rows from the G5 fields, using the same layout as the V5 builder for G5.
        Dim items As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            Dim item As V6.T_GENERAL_DATA_ONE = Nothing

            ' This comparison alone sets the row count.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, G5_First of 10.5001 is written as "11".
                    .Value = G5_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' SepMar closes the period rows; the total is added after it.
                    .Value = G5_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The total row is the only one with DescriptionSpecified True.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G5_Total is used as stored and is not recomputed.
                    .Value = G5_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' Non-monthly rows: AprOct from G5_First, JulJan from G5_Second, then the total.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G5_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G5_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' Returns the complete array on success.
            Return items.ToArray
        Catch ex As Exception
            ' The message label is "V6.getSHECCashArrears", which tells it apart from the V5
            ' builder's message.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSHECCashArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSHECCashArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The Catch returns the partial list, possibly empty, rather than rethrowing.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V6 rows for the secondary and higher education cess arrears paid by CENVAT credit (G6), in the layout of V6_getRevCashArrears.
    ''' </summary>
    Friend Function V6_getSHECCessCreditArrears() As V6.T_GENERAL_DATA_ONE()
        ' V6 rows from the G6 fields, in the same order as the other builders: periods first,
        ' total last.
        Dim items As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            Dim item As V6.T_GENERAL_DATA_ONE = Nothing

            ' Monthly gives seven rows; anything else gives three.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, G6_First of 58.7 is written as "59".
                    .Value = G6_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The total row leaves Duration unset; DurationSpecified False keeps that default
                ' out of the output.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G6_Total is taken as it stands.
                    .Value = G6_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' The quarterly path reads G6_First and G6_Second only, then adds the total.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G6_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G6_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' Success returns 7 or 3 rows.
            Return items.ToArray
        Catch ex As Exception
            ' Only a debugger session shows the stack trace.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSHECCessCreditArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSHECCessCreditArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The partial rows come back and the exception does not reach the caller.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V6 rows for the amounts paid under section 73A (G7), in the layout of V6_getRevCashArrears.
    ''' </summary>
    Friend Function V6_getSec73Amounts() As V6.T_GENERAL_DATA_ONE()
        ' V6 rows from the G7 fields, following the same pattern as V5_getSec73Amounts.
        Dim items As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            Dim item As V6.T_GENERAL_DATA_ONE = Nothing

            ' The branch depends only on whether the unit period is Monthly.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, G7_First of 1999.99 is written as "2000".
                    .Value = G7_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The final row uses Description Total and omits Duration.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G7_Total is not computed from the period values.
                    .Value = G7_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' The two quarter rows are AprOct and JulJan, followed by the total.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G7_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G7_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' The normal result has 7 or 3 rows.
            Return items.ToArray
        Catch ex As Exception
            ' The stack trace appears only under a debugger.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSec73Amounts ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSec73Amounts " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Errors end here with a partial array, never Nothing.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V6 rows for the interest paid (G8), in the layout of V6_getRevCashArrears.
    ''' </summary>
    Friend Function V6_getInterestPaids() As V6.T_GENERAL_DATA_ONE()
        ' V6 rows from the G8 fields. No V5 builder for G8 appears in this class part, so this
        ' array is built only in the V6 form here.
        Dim items As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            Dim item As V6.T_GENERAL_DATA_ONE = Nothing

            ' Monthly yields six period rows plus the total; other periods yield two plus the
            ' total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, G8_First of 312.6 is written as "313".
                    .Value = G8_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The total row is identified by Description, not by Duration.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G8_Total is written as stored, without summing the periods.
                    .Value = G8_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' Quarterly: G8_First to AprOct and G8_Second to JulJan.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G8_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' On success the total is the last element.
            Return items.ToArray
        Catch ex As Exception
            ' The debugger branch adds the stack trace to the message.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getInterestPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getInterestPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The partial list is returned and the exception is not rethrown.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' V6 rows for the penalty paid (G9), in the layout of V6_getRevCashArrears.
    ''' </summary>
    Friend Function V6_getPenaltyPaids() As V6.T_GENERAL_DATA_ONE()
        ' V6 rows from the G9 fields, in the same seven-or-three-row layout as the other V6
        ' builders.
        Dim items As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            Dim item As V6.T_GENERAL_DATA_ONE = Nothing

            ' Any value other than Monthly selects the short layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, G9_First of 4.4 is written as "4".
                    .Value = G9_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The total row comes last and carries Description instead of Duration.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G9_Total is written without being checked against the period rows.
                    .Value = G9_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' Two period rows, AprOct and JulJan, come from G9_First and G9_Second.
                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_First.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V6.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G9_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' A successful call returns 7 or 3 rows.
            Return items.ToArray
        Catch ex As Exception
            ' The stack trace is shown only while debugging.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getPenaltyPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getPenaltyPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure the caller gets the rows built so far and no exception.
            Return items.ToArray
        End Try
    End Function

#End Region
End Class
