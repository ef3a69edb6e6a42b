#Region "Option Statements"
Option Explicit On
Option Infer Off
Option Strict On
#End Region

Imports System.Xml.Serialization

Partial Public Class clsPartG

#Region "V6"
    ''' <summary>
    ''' Builds the late-fee rows from the G10 values. In the non-monthly layout G10_Second goes to
    ''' JulJan, not MayNov, so the numbered values stand for different periods in the two layouts.
    ''' </summary>
    Friend Function V6_getLateFeePaids() As V6.T_GENERAL_DATA_ONE()
        ' Rows are appended in the order they should appear, and ToArray keeps that order, so the
        ' total row is the last element in both layouts. The list is declared outside the Try so
        ' that the Catch can still return it.
        Dim arr As New List(Of V6.T_GENERAL_DATA_ONE)

        ' Any exception inside the Try is shown to the user and swallowed. Callers never see it;
        ' they get an array of whatever rows were built before the failure.
        Try
            ' One variable is reused for every row, but each row is a new instance created with
            ' New, so pointing s at the next row leaves the rows already added unchanged.
            Dim s As V6.T_GENERAL_DATA_ONE = Nothing
            ' Only the Monthly value takes the six-period branch. Every other value of
            ' m_ReturnUnitPeriod, whatever it is, falls to the Else and yields three rows: AprOct,
            ' JulJan and the total.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                ' XmlSerializer writes Duration only when DurationSpecified is True, and
                ' Description only when DescriptionSpecified is True. Each period row therefore
                ' carries a Duration and no Description.
                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False}
                ' "F0" writes a whole number with no decimals and no group separators, so 1234.6
                ' becomes "1235".
                s.Value = G10_First.ToString("F0")
                arr.Add(s)

                ' The numbered fields First through Sixth map in turn to AprOct, MayNov, JunDec,
                ' JulJan, AugFeb and SepMar. Reordering these blocks reorders the rows in the
                ' returned array.
                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G10_Second.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G10_Third.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False}
                ' In this layout G10_Fourth is tagged JulJan, the same period the non-monthly
                ' layout gives to G10_Second.
                s.Value = G10_Fourth.ToString("F0")
                arr.Add(s)

                ' AugFeb and SepMar appear only in the monthly layout. The non-monthly branch
                ' never uses them.
                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G10_Fifth.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G10_Sixth.ToString("F0")
                arr.Add(s)

                ' The total row is marked by Description instead of Duration and is always added
                ' last. It takes G10_Total as stored, and nothing here checks it against the sum
                ' of the period rows.
                s = New V6.T_GENERAL_DATA_ONE() With {.DurationSpecified = False, .Description = V6.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True}
                ' Each value is rounded on its own, so the written total can differ from the sum
                ' of the written periods. For example, two periods of 1.4 are written as "1" and
                ' "1", while a stored total of 2.8 is written as "3".
                s.Value = G10_Total.ToString("F0")
                arr.Add(s)
            Else
                ' In the non-monthly layout the first value is tagged AprOct and the second
                ' JulJan.
                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False}
                ' ToString("F0") uses the current culture's number format, so a negative amount
                ' takes that culture's minus sign. For example, -12.3 is written as "-12".
                s.Value = G10_First.ToString("F0")
                arr.Add(s)

                ' G10_Third through G10_Sixth are not read in this branch, so whatever they hold
                ' does not reach the output.
                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G10_Second.ToString("F0")
                arr.Add(s)

                ' Duration keeps its default enum value on this row. Only DurationSpecified =
                ' False keeps that value out of the serialized element.
                s = New V6.T_GENERAL_DATA_ONE() With {.DurationSpecified = False, .Description = V6.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True}
                s.Value = G10_Total.ToString("F0")
                arr.Add(s)
            End If

            ' ToArray builds a new array, so later changes to arr would not affect what the caller
            ' receives.
            Return arr.ToArray()
        Catch ex As Exception
            ' With a debugger attached the message adds the stack trace. The button pressed is not
            ' read in either case.
            If Debugger.IsAttached Then
                ' Placeholder {0} is the line break, {1} the label, {2} the message and {3} the
                ' stack trace. The output therefore reads "V6.getLateFeePaids : ", then "Err: "
                ' and the message on the next line, then "Stack: " and the trace on the line
                ' after.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getLateFeePaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the label and the message are shown, joined directly.
                ' The trailing space in the label keeps them apart.
                MessageBox.Show("V6.getLateFeePaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' This line runs after any exception. It returns the rows added before the failure,
            ' possibly none, instead of rethrowing, so the caller gets a shorter array rather than
            ' an error.
            Return arr.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the other-amount rows from the G11 values, in the same layout and period mapping as
    ''' V6_getLateFeePaids.
    ''' </summary>
    Friend Function V6_getOtherAmountPaids() As V6.T_GENERAL_DATA_ONE()
        ' This method has the same structure as V6_getLateFeePaids but reads G11_First through
        ' G11_Sixth and G11_Total. Each of the four row builders here repeats the period mapping,
        ' so a change to the mapping in one is not picked up by the others.
        Dim arr As New List(Of V6.T_GENERAL_DATA_ONE)

        Try
            Dim s As V6.T_GENERAL_DATA_ONE = Nothing
            ' Like the late-fee builder, this reads m_ReturnUnitPeriod at call time. Calling it
            ' after the period setting changes therefore gives rows in the new layout.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G11_First.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G11_Second.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G11_Third.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False}
                ' G11_Fourth is tagged JulJan here, and in the non-monthly layout that tag goes to
                ' G11_Second instead.
                s.Value = G11_Fourth.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G11_Fifth.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G11_Sixth.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_ONE() With {.DurationSpecified = False, .Description = V6.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True}
                s.Value = G11_Total.ToString("F0")
                arr.Add(s)
            Else
                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G11_First.ToString("F0")
                arr.Add(s)

                ' As with the late-fee rows, G11_Third through G11_Sixth are not read in this
                ' branch.
                s = New V6.T_GENERAL_DATA_ONE() With {.Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G11_Second.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_ONE() With {.DurationSpecified = False, .Description = V6.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True}
                s.Value = G11_Total.ToString("F0")
                arr.Add(s)
            End If

            Return arr.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getOtherAmountPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getOtherAmountPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Return arr.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Always returns a single row tagged AprOct whatever the return period, and it holds the
    ''' G11_Specification text with surrounding spaces removed.
    ''' </summary>
    Friend Function V6_getSpecification() As V6.T_GENERAL_DATA_SPEC()
        ' At most one row is ever added, so the result has either one element or none.
        Dim arr As New List(Of V6.T_GENERAL_DATA_SPEC)

        Try
            ' If G11_Specification is Nothing, Trim throws, and the catch then returns an empty
            ' array.
            arr.Add(New V6.T_GENERAL_DATA_SPEC() With {.Duration = V6.T_GENERAL_DATA_SPECDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = G11_Specification.Trim()})

            ' There is no Total row here, unlike the amount builders, so callers get one element
            ' rather than three or seven.
            Return arr.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSpecification ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSpecification " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Return arr.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the total-other-paid rows from the G12 values as T_GENERAL_DATA_THREE, with the same
    ''' layout and period mapping as V6_getLateFeePaids.
    ''' </summary>
    Friend Function V6_getTotalOtherPaids() As V6.T_GENERAL_DATA_THREE()
        ' These rows are T_GENERAL_DATA_THREE and take their tags from
        ' T_GENERAL_DATA_THREEDuration and T_GENERAL_DATA_THREEDescription, not the ONE enums used
        ' above, so the returned array type differs from the G10 and G11 builders.
        Dim arr As New List(Of V6.T_GENERAL_DATA_THREE)

        Try
            Dim s As V6.T_GENERAL_DATA_THREE = Nothing
            ' Monthly gives six G12 period rows plus the total. Any other value gives G12_First as
            ' AprOct, G12_Second as JulJan, and the total.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G12_First.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G12_Second.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G12_Third.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False}
                ' G12_Fourth takes JulJan in this layout, the tag that G12_Second carries in the
                ' other layout.
                s.Value = G12_Fourth.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G12_Fifth.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G12_Sixth.ToString("F0")
                arr.Add(s)

                ' The total row comes last and takes G12_Total as stored, without checking it
                ' against the period rows.
                s = New V6.T_GENERAL_DATA_THREE() With {.DurationSpecified = False, .Description = V6.T_GENERAL_DATA_THREEDescription.Total, .DescriptionSpecified = True}
                s.Value = G12_Total.ToString("F0")
                arr.Add(s)
            Else
                ' For example, with G12_First = 100.4, G12_Second = 50.6 and G12_Total = 151, this
                ' branch writes "100" under AprOct, "51" under JulJan and "151" as the total.
                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G12_First.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G12_Second.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.DurationSpecified = False, .Description = V6.T_GENERAL_DATA_THREEDescription.Total, .DescriptionSpecified = True}
                s.Value = G12_Total.ToString("F0")
                arr.Add(s)
            End If

            ' When nothing throws, the array has seven rows for Monthly and three otherwise.
            Return arr.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTotalOtherPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTotalOtherPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Return arr.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the cess-arrears rows from the G13 values as T_GENERAL_DATA_THREE, with the same
    ''' layout and period mapping as V6_getLateFeePaids.
    ''' </summary>
    Friend Function V6_getSBCCashArrears() As V6.T_GENERAL_DATA_THREE()
        ' This method follows the same row pattern as V6_getTotalOtherPaids, reading the G13
        ' fields instead of G12.
        Dim arr As New List(Of V6.T_GENERAL_DATA_THREE)

        Try
            Dim s As V6.T_GENERAL_DATA_THREE = Nothing
            ' The branch test is identical to the other builders, so all four amount sections
            ' produce rows for the same set of periods for a given setting.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G13_First.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G13_Second.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G13_Third.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False}
                ' G13_Fourth is tagged JulJan, matching the monthly mapping of the G10, G11 and
                ' G12 rows.
                s.Value = G13_Fourth.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G13_Fifth.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G13_Sixth.ToString("F0")
                arr.Add(s)

                ' The total row comes last and takes G13_Total as stored, without checking it
                ' against the period rows.
                s = New V6.T_GENERAL_DATA_THREE() With {.DurationSpecified = False, .Description = V6.T_GENERAL_DATA_THREEDescription.Total, .DescriptionSpecified = True}
                s.Value = G13_Total.ToString("F0")
                arr.Add(s)
            Else
                ' When every G13 value is 0, each row is still written with Value "0". No row is
                ' skipped because its amount is zero.
                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G13_First.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False}
                s.Value = G13_Second.ToString("F0")
                arr.Add(s)

                s = New V6.T_GENERAL_DATA_THREE() With {.DurationSpecified = False, .Description = V6.T_GENERAL_DATA_THREEDescription.Total, .DescriptionSpecified = True}
                s.Value = G13_Total.ToString("F0")
                arr.Add(s)
            End If

            Return arr.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSBCCashArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSBCCashArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' As in the other builders, a caller can tell a partial array from a complete one only
            ' by its length: seven rows for Monthly, three otherwise.
            Return arr.ToArray()
        End Try
    End Function
#End Region

End Class
