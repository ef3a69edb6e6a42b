Imports System.ComponentModel
Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

#Region "V4 GENERATE FINAL XML"

    ''' <summary>
    ''' Builds the payable rows for the gross service amount from the B2_1 values, with the periods
    ''' first in a fixed order and the Total row last.
    ''' </summary>
    Public Function V4_getServiceGrossAmount() As V4.T_GENERAL_DATA_PAYABLE()
        ' The list is declared before the Try so that the normal return inside it and the fallback
        ' return after the Catch both read the same rows. The array order is the order of the Add
        ' calls below.
        Dim l_list As System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE) = New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try

            ' la only ever points at the row being filled. Each row starts with its own New
            ' assignment, so the initial Nothing is never read.
            Dim la As V4.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly gives six period rows, AprOct through SepMar, plus a Total. Every other
            ' period value gives two period rows plus a Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'MONTHLY
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    ' The six monthly period rows go in as AprOct, MayNov, JunDec, JulJan, AugFeb,
                    ' SepMar, filled from B2_1_First through B2_1_Sixth in that order. So
                    ' B2_1_First sits at array index 0 and B2_1_Sixth at index 5.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    ' A period row sets Duration and clears DescriptionSpecified. The Total row
                    ' does the reverse, so each row carries exactly one of the two.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" rounds to a whole number with no group separators, so 150000.6 becomes
                    ' "150001".
                    .Value = B2_1_First.ToString("F0")
                End With
                ' A row joins the list only after all its fields are set. If reading or formatting
                ' B2_1_First throws, this Add is skipped, and the catch path returns an empty
                ' array rather than a half-filled row.
                l_list.Add(la)
                ' Each row needs a new instance. Reusing the previous one would leave every list
                ' entry pointing at one object holding the last values.
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Second.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Third.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Fourth.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    ' AugFeb and SepMar carry the fifth and sixth values. Those two periods appear
                    ' only in the monthly layout.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Fifth.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Sixth.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    ' Duration is not assigned on the Total row, so it keeps whatever value a new
                    ' instance has. DurationSpecified set to False is what marks it as not in use.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' The Total comes from B2_1_Total as it stands, not from the rows above, and
                    ' each value is rounded on its own. Two rows of 10.4 print "10" and "10",
                    ' while a total of 20.8 prints "21".
                    .Value = B2_1_Total.ToString("F0")
                End With
                ' A completed monthly run returns seven rows: indexes 0 to 5 for the periods and
                ' index 6 for Total.
                l_list.Add(la)
            Else
                ' Any period other than Monthly lands here. B2_1_First goes under AprOct and
                ' B2_1_Second under JulJan. So B2_1_Second fills the JulJan row here but the
                ' MayNov row in the monthly branch.
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_First.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    ' For a non-monthly period with B2_1_First 500, B2_1_Second 700 and B2_1_Total
                    ' 1200, the rows read AprOct "500", JulJan "700", Total "1200". B2_1_Third to
                    ' B2_1_Sixth are not read here, so whatever they hold never reaches the
                    ' output.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Second.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_1_Total.ToString("F0")
                End With
                ' A completed non-monthly run returns three rows, with Total at index 2.
                l_list.Add(la)
            End If
            ' This is the normal exit. ToArray returns a new array, so the caller does not share
            ' l_list.
            Return l_list.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message adds the stack trace. The OK/Cancel answer is
            ' never read, so both paths go on to return the rows built so far.
            If Debugger.IsAttached Then
                ' In the format string, {1} is the method label and prints first. {0} inserts a
                ' line break before "Err:" and before "Stack:", while {2} is the exception message
                ' and {3} the stack trace.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V4.getServiceGrossAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Outside the debugger only the label and message are shown, with an information
                ' icon and a single OK button.
                MessageBox.Show("V4.getServiceGrossAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after an exception has been caught. It returns the rows added before the
        ' failure, so the caller can get a short or empty array rather than an error.
        Return l_list.ToArray
    End Function

    ''' <summary>
    ''' Same row layout as V4_getServiceGrossAmount, filled from the B2_2 values. The second value
    ''' again lands under MayNov for monthly and JulJan otherwise.
    ''' </summary>
    Public Function V4_getAmountPaidAdvance() As V4.T_GENERAL_DATA_PAYABLE()
        ' Works like V4_getServiceGrossAmount. Rows collect in l_list, which stays readable after
        ' the Catch for the partial-result return.
        Dim l_list As System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE) = New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try

            Dim la As V4.T_GENERAL_DATA_PAYABLE = Nothing
            ' All four builders test the same m_ReturnUnitPeriod, so for one setting they produce
            ' arrays of the same shape. That is seven rows for Monthly and three otherwise, in the
            ' same Duration order.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'MONTHLY
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_First.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    ' As in the gross amount builder, the second value sits under MayNov here. A
                    ' change to the period mapping has to be repeated in every builder to keep
                    ' their arrays aligned.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Second.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Third.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Fourth.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Fifth.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Sixth.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' The Total string is formatted from B2_2_Total on its own. It is not computed
                    ' from the six rounded period strings above, so it can differ from their sum.
                    .Value = B2_2_Total.ToString("F0")
                End With
                l_list.Add(la)
            Else
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In this branch only B2_2_First, B2_2_Second and B2_2_Total are read.
                    .Value = B2_2_First.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Second.ToString("F0")
                End With
                l_list.Add(la)
                ' The non-monthly Total row takes B2_2_Total as it stands, whatever the two period
                ' values add up to.
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_2_Total.ToString("F0")
                End With
                l_list.Add(la)
            End If
            ' This is the normal exit. The Return after the Catch serves only the failure path.
            Return l_list.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                ' The message uses the same layout as the gross amount builder, under this
                ' method's label. It offers OK/Cancel, but the result is discarded.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V4.getAmountPaidAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V4.getAmountPaidAdvance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        Return l_list.ToArray
    End Function

    ''' <summary>
    ''' Same row layout, filled from the B2_3 values.
    ''' </summary>
    Public Function V4_getAmountRule6_1Proviso() As V4.T_GENERAL_DATA_PAYABLE()
        ' Fills the same seven-row or three-row layout from the B2_3 values. The list again lives
        ' outside the Try for the partial return.
        Dim l_list As System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE) = New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            Dim la As V4.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly produces six period rows plus Total. Any other value of m_ReturnUnitPeriod
            ' takes the three-row Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'MONTHLY
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_First.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    ' B2_3_Second appears as MayNov in this monthly list but as JulJan in the Else
                    ' branch below.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Second.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Third.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Fourth.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Fifth.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Sixth.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' On the Total row, Description is set, DurationSpecified is False, and the
                    ' value comes straight from B2_3_Total.
                    .Value = B2_3_Total.ToString("F0")
                End With
                l_list.Add(la)
            Else
                ' Non-monthly example: a B2_3_First of 250.7 becomes "251" under AprOct, and a
                ' B2_3_Second of 0 becomes "0" under JulJan. A zero value still yields a row,
                ' since no row is ever skipped for being zero.
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_First.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Second.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .DurationSpecified = False
                    ' The Total row is built the same way in both branches. Only the number of
                    ' period rows before it differs.
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_3_Total.ToString("F0")
                End With
                l_list.Add(la)
            End If
            ' Normal exit with three or seven rows, depending on the branch taken.
            Return l_list.ToArray
        Catch ex As Exception
            ' Unlike the first two builders, this always shows the short message with no stack
            ' trace, then returns the partial rows.
            MessageBox.Show("getAmountRule6_1Proviso " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Reached after the message box. It returns a new array holding whatever rows were added
        ' before the failure.
        Return l_list.ToArray
    End Function

    ''' <summary>
    ''' Same row layout, filled from the B2_4 values. Errors are handled as in
    ''' V4_getAmountRule6_1Proviso.
    ''' </summary>
    Public Function V4_getMoneyEquivalentNonMoneyConsideration() As V4.T_GENERAL_DATA_PAYABLE()
        ' Fills the layout from the B2_4 values. Structure and row order match the other three
        ' builders, so for the same period setting the four arrays line up index by index.
        Dim l_list As System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE) = New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            Dim la As V4.T_GENERAL_DATA_PAYABLE = Nothing
            ' Same branch test as the other builders. Values set for periods that the chosen
            ' layout does not include are ignored.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'MONTHLY
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_First.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Second.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Third.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    ' JulJan is the fourth row in the monthly layout but the second row in the
                    ' Else branch, so its array index depends on the period setting.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Fourth.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Fifth.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Sixth.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' Rounded independently of the six period values, like every other Total row
                    ' here.
                    .Value = B2_4_Total.ToString("F0")
                End With
                l_list.Add(la)
            Else
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_First.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    ' B2_4_Second goes under JulJan. B2_4_Third through B2_4_Sixth are not read
                    ' for non-monthly periods.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Second.ToString("F0")
                End With
                l_list.Add(la)
                la = New V4.T_GENERAL_DATA_PAYABLE
                With la
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_4_Total.ToString("F0")
                End With
                l_list.Add(la)
            End If
            Return l_list.ToArray
        Catch ex As Exception
            ' Shows a short message without a stack trace, then falls through to the partial
            ' return below. The returned array carries no sign that it may be incomplete.
            MessageBox.Show("getMoneyEquivalentNonMoneyConsideration " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Same fallback as the other builders: a new array of the rows gathered before the
        ' exception.
        Return l_list.ToArray
    End Function

#End Region

End Class
