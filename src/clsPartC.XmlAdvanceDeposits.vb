Partial Public Class clsPartC
    Implements System.ComponentModel.INotifyPropertyChanged

    ' Builders for the ADVANCEPAYMENT section: the amounts deposited in advance (C1, C1.1, C1.2, C2,
    ' C3) in the layout of the Part D builders (six period rows and a Total for Monthly, otherwise two
    ' and a Total), and the C4 challan numbers and amounts.

    Public Function V4_getServiceTaxDepositedInAdvance() As V4.T_GENERAL_DATA_ONE()
        ' Rows are collected in a list because their count depends on the return period: seven for
        ' Monthly, three otherwise. The list becomes an array only at the end, on both the normal
        ' path and the error path, so the caller receives the rows in the order they were added.
        Dim itemsList = New List(Of V4.T_GENERAL_DATA_ONE)
        Try
            ' t is given a fresh New instance before each row. The list stores references, so
            ' filling and re-adding one shared instance would leave every element showing the last
            ' row's values.
            Dim t As V4.T_GENERAL_DATA_ONE = Nothing

            ' Only the Monthly value selects the six-period layout. Every other value of
            ' m_ReturnUnitPeriod falls to the Else branch with two period rows, so a new period
            ' kind added to the enum would silently get the two-row layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' Each period row sets Duration and marks DurationSpecified True while marking
                    ' DescriptionSpecified False, so the row carries exactly one of the two. The
                    ' Total row further down does the reverse.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" writes the amount with no decimals and no group separators, rounding
                    ' off the fraction. For example, 12345.4 becomes "12345", 12345.6 becomes
                    ' "12346", and a negative amount keeps its minus sign.
                    .Value = C1_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' The second Monthly row goes under MayNov. The six Monthly rows always follow
                    ' the fixed order AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar, paired with
                    ' C1_First through C1_Sixth in that sequence.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C1_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' The third row pairs JunDec with C1_Third. Swapping a property between rows
                    ' here changes only which Duration the amount is reported under, since nothing
                    ' below reorders or re-sorts the list.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C1_Third.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' JulJan is the fourth Monthly row but the second row in the Else layout,
                    ' where it receives C1_Second instead of C1_Fourth.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C1_Fourth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C1_Fifth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' SepMar closes the period rows. The Total row is always appended after it, so
                    ' in the Monthly layout it sits at index 6 of the returned array.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C1_Sixth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' Duration is never assigned on the Total row, so it keeps the type's default
                    ' value. Setting DurationSpecified to False is what marks that default as not
                    ' meant to be used.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' C1_Total is written exactly as stored. Nothing here adds up the period rows
                    ' or checks them against it, so a Total that differs from their sum passes
                    ' through unchanged.
                    .Value = C1_Total.ToString("F0")
                End With
                itemsList.Add(t)
            Else
                ' The non-Monthly layout has only two period rows. C1_First goes under AprOct and
                ' C1_Second under JulJan; C1_Third to C1_Sixth are not read at all in this branch.
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C1_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' Worked case: in the non-Monthly layout, C1_First 1000.4, C1_Second 2000 and
                    ' C1_Total 2500 produce the rows AprOct "1000", JulJan "2000" and Total
                    ' "2500". The Total row repeats the stored figure rather than 3000.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C1_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' This is the third and last element for non-Monthly returns. Its Duration is
                    ' left unset and marked unspecified, the same as the Monthly Total row.
                    .Value = C1_Total.ToString("F0")
                End With
                itemsList.Add(t)
            End If

            ' Assigning to the function name sets the return value without leaving the function.
            ' Because this is the last statement in the Try, the converted list is the complete
            ' one.
            V4_getServiceTaxDepositedInAdvance = itemsList.ToArray
        Catch ex As Exception
            ' On any exception the user sees a dialog naming the method and giving the exception
            ' message. Execution then continues after the dialog instead of rethrowing, so the
            ' caller is not told that anything failed.
            MessageBox.Show("getServiceTaxDepositedInAdvance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The caller still receives an array, never Nothing. It holds only the rows added
            ' before the failure, so it can be shorter than seven or three and can be missing the
            ' Total row.
            V4_getServiceTaxDepositedInAdvance = itemsList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This has the same shape as V4_getServiceTaxDepositedInAdvance but reads the C2_* properties.
    ''' The builders share no code, so a change to the row order, the formatting or the branch test
    ''' in one has to be repeated in each sibling.
    ''' </summary>
    Public Function V4_getEduCessDepositedInAdvance() As V4.T_GENERAL_DATA_ONE()
        Dim itemsList = New List(Of V4.T_GENERAL_DATA_ONE)
        Try
            Dim t As V4.T_GENERAL_DATA_ONE = Nothing

            ' This uses the same test on m_ReturnUnitPeriod as the C1 builder. Called on the same
            ' instance with the field unchanged, both produce the same number of period rows.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The amount is rounded to a whole number as text. For example, a C2_First of
                    ' 180.25 is written as "180", and a zero amount is written as "0", not left
                    ' empty.
                    .Value = C2_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C2_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C2_Third.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' As in the C1 builder, the fourth Monthly row is JulJan and takes C2_Fourth.
                    ' In the Else branch JulJan instead takes C2_Second.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C2_Fourth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C2_Fifth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C2_Sixth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' C2_Total is copied as stored, with no cross-check against C2_First through
                    ' C2_Sixth.
                    .Value = C2_Total.ToString("F0")
                End With
                itemsList.Add(t)
            Else
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For non-Monthly returns only C2_First and C2_Second are read, under AprOct
                    ' and JulJan respectively, followed by the Total row.
                    .Value = C2_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C2_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = C2_Total.ToString("F0")
                End With
                itemsList.Add(t)
            End If

            ' The complete list becomes the return value here. A failure before this line leaves
            ' the catch to return whatever rows exist.
            V4_getEduCessDepositedInAdvance = itemsList.ToArray
        Catch ex As Exception
            ' The message label here lacks the V4 prefix that appears in the method name, so the
            ' dialog text alone does not show which family of builders failed.
            MessageBox.Show("getEduCessDepositedInAdvance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' As in the other builders, a failure yields a possibly shorter array rather than
            ' Nothing, and no flag tells the caller the rows are incomplete.
            V4_getEduCessDepositedInAdvance = itemsList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This mirrors the C1 and C2 V4 builders using the C3_* properties. The V4 builders in this
    ''' file cover C1, C2 and C3 only, and there is no V4 counterpart here for C1_1 or C1_2.
    ''' </summary>
    Public Function V4_getSHECessDepositedInAdvance() As V4.T_GENERAL_DATA_ONE()
        Dim itemsList = New List(Of V4.T_GENERAL_DATA_ONE)
        Try
            Dim t As V4.T_GENERAL_DATA_ONE = Nothing

            ' This is the same period test as its siblings. Only Monthly gets the six rows plus
            ' Total; every other value gets AprOct, JulJan and Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The format and rounding rule match the other builders. For example, a
                    ' C3_First of 75.9 becomes "76".
                    .Value = C3_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C3_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C3_Third.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C3_Fourth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C3_Fifth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C3_Sixth.ToString("F0")
                End With
                itemsList.Add(t)

                ' The Total row sets Description instead of Duration, so readers of the array can
                ' tell it apart from the period rows by DescriptionSpecified being True.
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = C3_Total.ToString("F0")
                End With
                itemsList.Add(t)
            Else
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C3_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' In the non-Monthly layout C3_Second lands under JulJan. That is the same
                    ' pairing the C1 and C2 builders use, so the three sections line up row for
                    ' row.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = C3_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = C3_Total.ToString("F0")
                End With
                itemsList.Add(t)
            End If

            ' The list is converted to a new array here. Later changes to itemsList would not
            ' affect what the caller holds, although none are made.
            V4_getSHECessDepositedInAdvance = itemsList.ToArray
        Catch ex As Exception
            ' The dialog is informational only. Its result is ignored, and the function carries on
            ' to return the rows built so far.
            MessageBox.Show("getSHECessDepositedInAdvance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            V4_getSHECessDepositedInAdvance = itemsList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This produces the same row layout as the V4 C1 builder, using V5 types. Apart from the
    ''' element type, the differences are the explicit Me. qualifier, which changes nothing, and the
    ''' richer error dialog.
    ''' </summary>
    Public Function V5_getServiceTaxDepositedInAdvance() As V5.T_GENERAL_DATA_ONE()
        Dim arrReturn As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim obj As V5.T_GENERAL_DATA_ONE = Nothing

            ' Monthly yields seven elements: six periods from C1_First to C1_Sixth, then Total.
            ' Any other period yields three: AprOct from C1_First, JulJan from C1_Second, then
            ' Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Each row is a new object, for the same reason as in the V4 builders: the list
                ' keeps references, not copies.
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" gives the whole-number text. For example, 9999.5 is rounded to a whole
                    ' number and never shows a decimal point, because zero decimal digits are
                    ' requested.
                    .Value = Me.C1_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_Third.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_Fourth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_Fifth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_Sixth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    ' The Total row clears DurationSpecified and sets DescriptionSpecified, the
                    ' reverse of the six period rows above it.
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' C1_Total is written as stored. Keeping it consistent with the period amounts
                    ' is left to whatever code sets these properties.
                    .Value = Me.C1_Total.ToString("F0")
                End With
                arrReturn.Add(obj)

            Else
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    ' The non-Monthly second row uses JulJan with C1_Second, matching the V4
                    ' builder. C1_Third to C1_Sixth are ignored in this branch.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.C1_Total.ToString("F0")
                End With
                arrReturn.Add(obj)
            End If

            ' Return exits the Try with the full array. The catch below runs only if something
            ' above threw.
            Return arrReturn.ToArray
        Catch ex As Exception
            ' With a debugger attached, the dialog adds the stack trace and shows OK and Cancel
            ' buttons. The button pressed is not read, so both lead to the same return.
            If Debugger.IsAttached Then
                ' Format arguments: {0} is the line break and {1} the label, giving
                ' "V5.getServiceTaxDepositedInAdvance : ", then a line "Err: " plus the message,
                ' then "Stack: " plus the trace. The label's trailing space puts a space before
                ' the colon.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getServiceTaxDepositedInAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger only the label and message are shown, with an information
                ' icon and a single OK button.
                MessageBox.Show("V5.getServiceTaxDepositedInAdvance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Rows added before the exception are returned, so the Total row can be missing if the
            ' failure came earlier.
            Return arrReturn.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This follows the same layout as the V5 C1 builder but reads the C1_1_* properties. The V5
    ''' and V6 builders in this file include this C1_1 variant, while the V4 ones do not.
    ''' </summary>
    Public Function V5_getSBCessDepositedInAdvance() As V5.T_GENERAL_DATA_ONE()
        Dim arrReturn As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim obj As V5.T_GENERAL_DATA_ONE = Nothing

            ' Monthly means seven elements and anything else means three. The same test is used by
            ' every deposit builder here, so their array lengths match for one instance.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' C1_1_First is rounded to whole-number text. For example, 40.6 becomes "41".
                    .Value = Me.C1_1_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_1_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_1_Third.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_1_Fourth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_1_Fifth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The sixth Monthly row is SepMar with C1_1_Sixth. It is read only when the
                    ' period is Monthly.
                    .Value = Me.C1_1_Sixth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' C1_1_Total passes through unchecked against the period amounts.
                    .Value = Me.C1_1_Total.ToString("F0")
                End With
                arrReturn.Add(obj)

            Else
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_1_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    ' The second non-Monthly row is JulJan carrying C1_1_Second, not MayNov.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_1_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.C1_1_Total.ToString("F0")
                End With
                arrReturn.Add(obj)
            End If

            ' The full array is returned; the caller gets either seven or three elements on
            ' success.
            Return arrReturn.ToArray
        Catch ex As Exception
            ' The debug-only variant shows message and stack trace. Both branches of this If end
            ' at the same Return below.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSBCessDepositedInAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSBCessDepositedInAdvance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A partial array is returned on error, and the caller cannot tell it from a complete
            ' one except by its length.
            Return arrReturn.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This is the V5 counterpart of V4_getEduCessDepositedInAdvance, reading C2_* with the same
    ''' rows, order and formatting.
    ''' </summary>
    Public Function V5_getEduCessDepositedInAdvance() As V5.T_GENERAL_DATA_ONE()
        Dim arrReturn As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim obj As V5.T_GENERAL_DATA_ONE = Nothing

            ' The branching is identical to the other V5 builders: six periods plus Total for
            ' Monthly, otherwise AprOct, JulJan and Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, a C2_First of 0 is written as "0". Empty text appears only in
                    ' the challan placeholder further down, never in these rows.
                    .Value = Me.C2_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C2_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C2_Third.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C2_Fourth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C2_Fifth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C2_Sixth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' C2_Total is written as stored, with no check against C2_First through
                    ' C2_Sixth.
                    .Value = Me.C2_Total.ToString("F0")
                End With
                arrReturn.Add(obj)

            Else
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C2_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' C2_Second goes under JulJan when the period is not Monthly.
                    .Value = Me.C2_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.C2_Total.ToString("F0")
                End With
                arrReturn.Add(obj)
            End If

            ' The complete list becomes the result here.
            Return arrReturn.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                ' The label and format are the same as the other V5 builders, so only the method
                ' label tells these dialogs apart.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getEduCessDepositedInAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessDepositedInAdvance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure the caller gets the rows built before the exception, not an empty or
            ' Nothing result.
            Return arrReturn.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This is the V5 counterpart of V4_getSHECessDepositedInAdvance, reading C3_* with the same
    ''' seven-or-three row layout.
    ''' </summary>
    Public Function V5_getSHECessDepositedInAdvance() As V5.T_GENERAL_DATA_ONE()
        Dim arrReturn As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim obj As V5.T_GENERAL_DATA_ONE = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' C3_First under AprOct is the first element in both layouts, so index 0
                    ' always holds it on success.
                    .Value = Me.C3_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C3_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C3_Third.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C3_Fourth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C3_Fifth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C3_Sixth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' C3_Total is written as stored; the period rows are not summed here.
                    .Value = Me.C3_Total.ToString("F0")
                End With
                arrReturn.Add(obj)

            Else
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C3_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' C3_Second under JulJan is the middle element of the three-element
                    ' non-Monthly array.
                    .Value = Me.C3_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.C3_Total.ToString("F0")
                End With
                arrReturn.Add(obj)
            End If

            ' The full array is returned on the normal path.
            Return arrReturn.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSHECessDepositedInAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSHECessDepositedInAdvance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On error, the array holds whatever rows preceded the failure.
            Return arrReturn.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This is the V6 version of the C1 builder. It is declared Friend, so unlike the Public V4 and
    ''' V5 builders it can be called only from within the same assembly. Its rows and formatting
    ''' match the V5 builder.
    ''' </summary>
    Friend Function V6_getServiceTaxDepositedInAdvance() As V6.T_GENERAL_DATA_ONE()

        ' clts gathers the rows. It is declared outside the Try so the catch can still return what
        ' was built.
        Dim clts As New List(Of V6.T_GENERAL_DATA_ONE)

        Try
            Dim obj As V6.T_GENERAL_DATA_ONE = Nothing

            ' The parentheses around the comparison change nothing; the test is the same Monthly
            ' check as in the V4 and V5 builders.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Whole-number text from C1_First; for example, 150000 becomes "150000" with
                    ' no thousands separators.
                    .Value = Me.C1_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_Third.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_Fourth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_Fifth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_Sixth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The stored C1_Total is passed through. A mismatch with the period amounts is
                    ' not detected here.
                    .Value = Me.C1_Total.ToString("F0")
                End With
                clts.Add(obj)

            Else

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-Monthly JulJan row takes C1_Second, consistent with the V4 and V5
                    ' builders.
                    .Value = Me.C1_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.C1_Total.ToString("F0")
                End With
                clts.Add(obj)

            End If

            ' The rows are returned in insertion order, AprOct first and Total last.
            Return clts.ToArray()

        Catch ex As Exception
            ' The namespace-qualified Diagnostics.Debugger is the same class the V4 and V5
            ' builders call without qualification.
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getServiceTaxDepositedInAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Concatenating "" first leaves the text unchanged, so the message reads the same
                ' as in the V5 builders.
                MessageBox.Show("" & "V6.getServiceTaxDepositedInAdvance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Rows built before the failure are returned, so a short array can mean an error
            ' occurred.
            Return clts.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' This is the V6 C1_1 builder, the same as V5_getSBCessDepositedInAdvance except for the
    ''' element type and the Friend access.
    ''' </summary>
    Friend Function V6_getSBCessDepositedInAdvance() As V6.T_GENERAL_DATA_ONE()

        Dim clts As New List(Of V6.T_GENERAL_DATA_ONE)

        Try
            Dim obj As V6.T_GENERAL_DATA_ONE = Nothing

            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' C1_1_First becomes whole-number text under AprOct, the first element in both
                    ' layouts.
                    .Value = Me.C1_1_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_1_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_1_Third.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_1_Fourth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_1_Fifth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_1_Sixth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' C1_1_Total is written as stored, with no summing of the period rows.
                    .Value = Me.C1_1_Total.ToString("F0")
                End With
                clts.Add(obj)

            Else

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_1_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' C1_1_Second under JulJan is the only middle row for non-Monthly returns.
                    .Value = Me.C1_1_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.C1_1_Total.ToString("F0")
                End With
                clts.Add(obj)

            End If

            ' The full array is returned.
            Return clts.ToArray()

        Catch ex As Exception
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSBCessDepositedInAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("" & "V6.getSBCessDepositedInAdvance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The partial array is returned after the dialog.
            Return clts.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' This is the only builder in this file that reads the C1_2_* properties, and it exists only
    ''' in the V6 set. Otherwise it uses the same two layouts and formatting as its siblings.
    ''' </summary>
    Friend Function V6_getKKCessDepositedInAdvance() As V6.T_GENERAL_DATA_ONE()

        Dim clts As New List(Of V6.T_GENERAL_DATA_ONE)

        Try
            Dim obj As V6.T_GENERAL_DATA_ONE = Nothing

            ' The same Monthly test applies, so for one instance this section has the same row
            ' count as the other V6 deposit sections.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' C1_2_First is rounded to whole-number text. For example, 12.5 is written
                    ' with no decimals, the exact digit depending on how the numeric type rounds
                    ' midpoints.
                    .Value = Me.C1_2_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_2_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_2_Third.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_2_Fourth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_2_Fifth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_2_Sixth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The stored C1_2_Total is written unchanged.
                    .Value = Me.C1_2_Total.ToString("F0")
                End With
                clts.Add(obj)

            Else

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C1_2_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For non-Monthly returns C1_2_Second goes under JulJan, and C1_2_Third to
                    ' C1_2_Sixth are not read.
                    .Value = Me.C1_2_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.C1_2_Total.ToString("F0")
                End With
                clts.Add(obj)

            End If

            ' The complete array of seven or three elements is returned.
            Return clts.ToArray()

        Catch ex As Exception
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getKKCessDepositedInAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("" & "V6.getKKCessDepositedInAdvance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The rows built before any exception are returned.
            Return clts.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' This is the V6 counterpart of the C2 builders, with identical rows and formatting to
    ''' V5_getEduCessDepositedInAdvance.
    ''' </summary>
    Friend Function V6_getEduCessDepositedInAdvance() As V6.T_GENERAL_DATA_ONE()

        Dim clts As New List(Of V6.T_GENERAL_DATA_ONE)

        Try
            Dim obj As V6.T_GENERAL_DATA_ONE = Nothing

            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' C2_First under AprOct is the first element in both layouts.
                    .Value = Me.C2_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C2_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C2_Third.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C2_Fourth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C2_Fifth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C2_Sixth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' C2_Total is written as stored.
                    .Value = Me.C2_Total.ToString("F0")
                End With
                clts.Add(obj)

            Else

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C2_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' C2_Second is the JulJan row for non-Monthly returns.
                    .Value = Me.C2_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.C2_Total.ToString("F0")
                End With
                clts.Add(obj)

            End If

            ' The full array is returned.
            Return clts.ToArray()

        Catch ex As Exception
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessDepositedInAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("" & "V6.getEduCessDepositedInAdvance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A possibly partial array is returned on error.
            Return clts.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' This is the V6 counterpart of the C3 builders, with identical rows and formatting to
    ''' V5_getSHECessDepositedInAdvance.
    ''' </summary>
    Friend Function V6_getSHECessDepositedInAdvance() As V6.T_GENERAL_DATA_ONE()

        Dim clts As New List(Of V6.T_GENERAL_DATA_ONE)

        Try
            Dim obj As V6.T_GENERAL_DATA_ONE = Nothing

            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' C3_First becomes whole-number text under AprOct.
                    .Value = Me.C3_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C3_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C3_Third.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C3_Fourth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C3_Fifth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C3_Sixth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' C3_Total passes through without a check against the period rows.
                    .Value = Me.C3_Total.ToString("F0")
                End With
                clts.Add(obj)

            Else

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.C3_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' C3_Second is the JulJan row for non-Monthly returns.
                    .Value = Me.C3_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.C3_Total.ToString("F0")
                End With
                clts.Add(obj)

            End If

            ' The full array is returned.
            Return clts.ToArray()

        Catch ex As Exception
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSHECessDepositedInAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("" & "V6.getSHECessDepositedInAdvance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A partial array is returned on error.
            Return clts.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' This produces one challan element per entry of CChallanList, in the list's enumeration
    ''' order, so the caller never receives an empty array unless an exception stops the build.
    ''' </summary>
    Public Function V4_getChallanNosAndAmounts() As V4.ADVANCEPAYMENTCHALLANNUMBER()
        Dim lst As New List(Of V4.ADVANCEPAYMENTCHALLANNUMBER)
        Try
            Dim obj As V4.ADVANCEPAYMENTCHALLANNUMBER = Nothing
            ' If CChallanList is Nothing, For Each throws NullReferenceException. The catch then
            ' returns an empty array without the placeholder, because the placeholder step sits
            ' after the loop inside the Try.
            For Each objC4 As clsCChallans In Me.CChallanList
                obj = New V4.ADVANCEPAYMENTCHALLANNUMBER
                ' ChallanNo is copied unchanged, with no trimming, validation or de-duplication,
                ' so two entries with the same number produce two elements.
                obj.CHALNNUMBER = objC4.ChallanNo
                ' AMOUNT is text. For example, a ChallanAmount of 25000.75 becomes "25001", and an
                ' amount of 0 becomes "0", which differs from the "" used by the placeholder.
                obj.AMOUNT = objC4.ChallanAmount.ToString("F0")
                lst.Add(obj)
            Next
            ' An empty C4 list yields one placeholder element with empty number and amount.
            If lst.Count = 0 Then
                obj = New V4.ADVANCEPAYMENTCHALLANNUMBER
                obj.CHALNNUMBER = ""
                obj.AMOUNT = ""
                lst.Add(obj)
            End If
            ' On success the array has the same length as CChallanList, or length one when the
            ' list is empty.
            Return lst.ToArray
        Catch ex As Exception
            ' Failures are reported with the same dialog pattern as the V5 deposit builders. The
            ' button pressed in the debug dialog is ignored.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V4.getChallanNosAndAmounts ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V4.getChallanNosAndAmounts " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After an exception partway through the loop, the challans converted so far are
            ' returned and the placeholder is skipped, so the result can even be empty.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This matches V4_getChallanNosAndAmounts except that it builds V5 elements. Both read the
    ''' same CChallanList, so their outputs line up entry for entry.
    ''' </summary>
    Public Function V5_getChallanNosAndAmounts() As V5.ADVANCEPAYMENTCHALLANNUMBER()
        Dim lst As New List(Of V5.ADVANCEPAYMENTCHALLANNUMBER)
        Try
            Dim obj As V5.ADVANCEPAYMENTCHALLANNUMBER = Nothing
            ' Enumeration order decides element order; nothing here sorts by challan number or
            ' amount.
            For Each objC4 As clsCChallans In Me.CChallanList
                obj = New V5.ADVANCEPAYMENTCHALLANNUMBER
                obj.CHALNNUMBER = objC4.ChallanNo
                ' Amounts are rounded to whole-number text exactly as in the V4 builder. For
                ' example, 999.2 becomes "999".
                obj.AMOUNT = objC4.ChallanAmount.ToString("F0")
                lst.Add(obj)
            Next
            ' An empty C4 list yields one placeholder element with empty number and amount.
            If lst.Count = 0 Then
                obj = New V5.ADVANCEPAYMENTCHALLANNUMBER
                obj.CHALNNUMBER = ""
                obj.AMOUNT = ""
                lst.Add(obj)
            End If
            ' The result is one element per challan, or the single placeholder when there are
            ' none.
            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getChallanNosAndAmounts ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getChallanNosAndAmounts " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A partial or empty array is returned after a failure, without the placeholder.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This is the V6 challan builder, declared Friend like the other V6 builders, and otherwise
    ''' the same as the V4 and V5 versions.
    ''' </summary>
    Friend Function V6_getChallanNosAndAmounts() As V6.ADVANCEPAYMENTCHALLANNUMBER()
        Dim lst As New List(Of V6.ADVANCEPAYMENTCHALLANNUMBER)
        Try
            Dim obj As V6.ADVANCEPAYMENTCHALLANNUMBER = Nothing
            ' A Nothing CChallanList leads to the catch and an empty result, as in the V4 and V5
            ' versions.
            For Each objC4 As clsCChallans In Me.CChallanList
                obj = New V6.ADVANCEPAYMENTCHALLANNUMBER
                obj.CHALNNUMBER = objC4.ChallanNo
                ' The amount is rounded to whole-number text, and ChallanNo is copied as is.
                obj.AMOUNT = objC4.ChallanAmount.ToString("F0")
                lst.Add(obj)
            Next
            ' An empty C4 list yields one placeholder element with empty number and amount.
            If lst.Count = 0 Then
                obj = New V6.ADVANCEPAYMENTCHALLANNUMBER
                obj.CHALNNUMBER = ""
                obj.AMOUNT = ""
                lst.Add(obj)
            End If
            ' The array length equals the challan count, or one for an empty list.
            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getChallanNosAndAmounts ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getChallanNosAndAmounts " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Whatever was converted before the exception is returned, and the placeholder is not
            ' added on this path.
            Return lst.ToArray
        End Try
    End Function

End Class
