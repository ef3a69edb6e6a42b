Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Partial Public Class clsPartG
    Implements INotifyPropertyChanged


    ''' <summary>
    ''' Only Monthly selects the six-period layout. Every other value of this field gets the
    ''' two-period quarterly layout.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod

    ''' <summary>
    ''' Builds the interest rows from the G8 fields. Monthly gives seven rows (six periods, then the
    ''' total), and any other period type gives three (two periods, then the total). No half-year
    ''' check is made, so the same duration values are used whichever half is filed.
    ''' </summary>
    Public Function V5_getInterestPaids() As V5.T_GENERAL_DATA_ONE()
        ' The list is declared outside the Try so that the Catch can still return it. If reading a
        ' field such as G8_Third raises an exception, the caller gets only the AprOct and MayNov
        ' rows already added, with no total row.
        Dim items As New List(Of V5.T_GENERAL_DATA_ONE)
        ' Exceptions raised while building the rows are handled by the Catch below with a message
        ' box, so they do not propagate to the caller.
        Try
            ' This one variable is reused for every row, and each row gets a newly created object
            ' before its fields are set. Setting up the next row therefore leaves the rows already
            ' in the list as they were.
            Dim item As V5.T_GENERAL_DATA_ONE = Nothing

            ' Row order is fixed: the six durations in sequence, with the total always last.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' The monthly rows pair G8_First through G8_Sixth with AprOct, MayNov, JunDec,
                ' JulJan, AugFeb and SepMar, in that order. For example, G8_Fourth always goes
                ' under JulJan.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    ' A period row carries a Duration and no Description. The total row is the
                    ' reverse, with a Description and no Duration.
                    .DescriptionSpecified = False
                    ' F0 gives a whole number with no decimal or group separator, so a fractional
                    ' amount is rounded; for example, 1234.56 becomes "1235".
                    .Value = G8_First.ToString("F0")
                End With
                ' Each row is added as soon as it is filled, so list order is output order. A zero
                ' amount still produces a row, with the Value "0".
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 keeps the sign of a negative amount, so -12.4 gives "-12". It formats
                    ' with the current culture because no culture is passed.
                    .Value = G8_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Sixth.ToString("F0")
                End With
                items.Add(item)

                ' The total is written as stored in G8_Total, not summed from the six rows above.
                ' If the total and the period amounts disagree, both reach the output unchanged.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is rounded on its own, so the rounded periods need not add up to
                    ' it. Periods of 0.4 and 0.4 each give "0", but a stored total of 0.8 gives
                    ' "1".
                    .Value = G8_Total.ToString("F0")
                End With
                ' After this Add the monthly array holds seven rows, and the total is at index 6.
                items.Add(item)
            Else
                ' The quarterly layout writes only G8_First and G8_Second, under the first and
                ' fourth durations (AprOct, JulJan). G8_Third to G8_Sixth are not written in this
                ' branch.
                item = New V5.T_GENERAL_DATA_ONE
                ' Here G8_Second goes under JulJan, whereas the monthly branch puts it under
                ' MayNov. The same field therefore lands under a different duration depending on
                ' the period type.
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G8_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G8_Total.ToString("F0")
                End With
                ' In this branch the total is the third row, at index 2, right after the JulJan
                ' row.
                items.Add(item)
            End If

            ' ToArray copies the list into a new array. On success its length is 7 for Monthly and
            ' 3 for any other period type.
            Return items.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message also carries the stack trace. The button
            ' pressed is not read in either case.
            If System.Diagnostics.Debugger.IsAttached Then
                ' In the format string, {0} is the newline and is used twice, {1} is the label,
                ' {2} is the message and {3} is the stack trace. The label keeps its trailing
                ' space, so the first line reads "V5.getInterestPaids : ".
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getInterestPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger the label and message are joined directly, so an error text
                ' "Overflow" shows as "V5.getInterestPaids Overflow". This box uses the
                ' Information icon and an OK button, where the other branch uses the Error icon
                ' with OK and Cancel.
                MessageBox.Show("V5.getInterestPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' MessageBox.Show is modal, so this Return runs only after the user closes the box.
            ' The array is empty or holds just the rows added before the failure.
            Return items.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Same layout, row order and failure handling as V5_getInterestPaids, taken from the G9
    ''' fields.
    ''' </summary>
    Public Function V5_getPenaltyPaids() As V5.T_GENERAL_DATA_ONE()
        ' As in the interest builder, the list lives outside the Try so that partial rows survive
        ' a failure and reach the caller.
        Dim items As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim item As V5.T_GENERAL_DATA_ONE = Nothing

            ' The period type is read again on every call. If m_ReturnUnitPeriod changes between
            ' calls, this array can have seven rows while an interest array built earlier had
            ' three.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G9_First through G9_Sixth follow the same duration order as the G8 rows, so
                    ' penalty and interest rows of the same index share a duration.
                    .Value = G9_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Sixth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' Like G8_Total, G9_Total is written as stored. The monthly values above are
                    ' not summed or checked against it.
                    .Value = G9_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' Only G9_First and G9_Second are written here, under AprOct and JulJan. Amounts
                ' held in G9_Third to G9_Sixth do not appear in the quarterly output.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G9_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G9_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' On success this gives seven rows for Monthly and three otherwise, the same shape as
            ' the interest array.
            Return items.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' The message label names getPenaltyPaids, so a failure here can be told apart
                ' from one in the other builders, even though the layout and caption are the same.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getPenaltyPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getPenaltyPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A failure here returns only the penalty rows built so far. The caller receives no
            ' other sign that the array is short.
            Return items.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Same layout, row order and failure handling as V5_getInterestPaids, taken from the G10
    ''' fields.
    ''' </summary>
    Public Function V5_getLateFeePaids() As V5.T_GENERAL_DATA_ONE()
        ' The list stays outside the Try so that the late-fee rows added before any exception are
        ' still returned.
        Dim items As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim item As V5.T_GENERAL_DATA_ONE = Nothing

            ' The monthly test is the only branch point. Any period value other than Monthly,
            ' including one not matched anywhere else, takes the three-row quarterly layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G10_First to G10_Sixth map to the six durations in the same order as the G8
                    ' and G9 fields.
                    .Value = G10_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_Sixth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G10_Total goes out as stored and is rounded by F0 on its own. It is not
                    ' derived from the G10 period rows.
                    .Value = G10_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' In the quarterly layout the second late-fee row goes under JulJan, not MayNov,
                ' matching the other builders.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G10_Total.ToString("F0")
                End With
                items.Add(item)
            End If

            ' The returned array has seven rows for Monthly and three otherwise. The total is
            ' always the last element.
            Return items.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' The stack trace is added only when a debugger is attached. The label here reads
                ' "V5.getLateFeePaids : " on the first line.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getLateFeePaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getLateFeePaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After the user dismisses the box, the late-fee rows built before the failure are
            ' returned, possibly none.
            Return items.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Same layout, row order and failure handling as V5_getInterestPaids, taken from the G11
    ''' amount fields. The G11 text is emitted separately by V5_getSpecification.
    ''' </summary>
    Public Function V5_getOtherAmountPaids() As V5.T_GENERAL_DATA_ONE()
        ' Only amounts are collected here. The G11 text is built by V5_getSpecification, so a
        ' caller needs both methods to cover the G11 data.
        Dim items As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim item As V5.T_GENERAL_DATA_ONE = Nothing

            ' A Monthly return gives seven G11 rows. Any other period type gives three, with
            ' G11_Third to G11_Sixth left out.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' G11_First goes under AprOct in both branches. It is the only G11 amount
                    ' whose duration does not depend on the period type.
                    .Value = G11_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_Third.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_Fourth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_Fifth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_Sixth.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' G11_Total is written as stored and rounded on its own, the same as the other
                    ' totals.
                    .Value = G11_Total.ToString("F0")
                End With
                items.Add(item)
            Else
                ' The quarterly G11 rows use AprOct and JulJan, which are the first and fourth
                ' monthly durations.
                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_First.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_Second.ToString("F0")
                End With
                items.Add(item)

                item = New V5.T_GENERAL_DATA_ONE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G11_Total.ToString("F0")
                End With
                items.Add(item)
            End If
            ' On success the array is seven rows long for Monthly and three otherwise, with the
            ' total last.
            Return items.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' The label in this message names getOtherAmountPaids, which tells this failure
                ' apart from those of the other builders.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getOtherAmountPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getOtherAmountPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Any rows built before the exception are returned after the message box closes.
            Return items.ToArray
        End Try
    End Function

    ''' <summary>
    ''' This always builds a single row tagged AprOct, whatever the period type. The row holds the
    ''' specification text with leading and trailing white space removed.
    ''' </summary>
    Public Function V5_getSpecification() As V5.T_GENERAL_DATA_SPEC()
        ' The list is declared outside the Try so that the Catch has an array to return, even when
        ' no row was built.
        Dim items As New List(Of V5.T_GENERAL_DATA_SPEC)
        Try
            Dim item As V5.T_GENERAL_DATA_SPEC = Nothing

            item = Nothing

            ' Only one specification row is built. Its Duration is set and its Description is not,
            ' like a period row of the amount builders.
            item = New V5.T_GENERAL_DATA_SPEC
            With item
                ' This Duration comes from the T_GENERAL_DATA_SPECDuration enum, not the one the
                ' amount rows use. Both enums have an AprOct member.
                .Duration = V5.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' If G11_Specification is Nothing, Trim throws. The catch below then shows the
                ' message and returns an empty array.
                .Value = G11_Specification.Trim
            End With
            ' Trim removes white space only at the two ends and keeps the inner spacing. For
            ' example, "  rent  paid " becomes "rent  paid".
            items.Add(item)

            ' On success the array always has exactly one element, whatever m_ReturnUnitPeriod
            ' holds.
            Return items.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' The first line of this message reads "V5.getSpecification : ", followed by the
                ' error text and the stack trace on separate lines.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSpecification ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSpecification " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' This Return runs after the modal box is closed. Because Add comes after Trim, the
            ' list is still empty at this point when the failure came from Trim.
            Return items.ToArray
        End Try
    End Function
End Class
