' Converts amounts held on this partial class into arrays of EvsaTia V4 and V6 general-data
' entries, each tagged either with a two-month period pair or with the Total description. Every
' builder except the specification one reads the shared m_ReturnUnitPeriod field. Monthly yields
' seven entries (six periods, then Total), and any other value yields three (AprOct, JulJan,
' Total). Each builder only reads its own family of G values and writes no state, so the methods
' can be called in any order and repeatedly. Failures are caught locally and reported in a message
' box, and the entries built so far are still returned.
Imports System.ComponentModel


Partial Public Class clsPartG
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Builds the late fee entries from the G10 values, and callers indexing the array rely on its
    ''' fixed order. In Monthly mode, indexes 0 to 5 hold G10_First to G10_Sixth and index 6 holds
    ''' G10_Total. Otherwise, index 0 is G10_First, index 1 is G10_Second and index 2 is G10_Total.
    ''' </summary>
    Public Function V4_getLateFeePaids() As EvsaTia.V4.T_GENERAL_DATA_ONE()
        ' Created outside the Try so the catch path can still return whatever was added before a
        ' failure, which also means the method never returns Nothing.
        Dim lstA As New List(Of EvsaTia.V4.T_GENERAL_DATA_ONE)
        Try

            ' Reused for every entry, but each block assigns a fresh instance before adding it, so
            ' no two list slots share an object.
            Dim a As EvsaTia.V4.T_GENERAL_DATA_ONE = Nothing

            ' Any value other than Monthly, including an unset default, takes the three-entry
            ' branch below.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then


                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.AprOct
                    ' Setting DurationSpecified to True and DescriptionSpecified to False follows
                    ' the XmlSerializer convention, where a matching Specified flag decides
                    ' whether the optional member is written. Each period entry therefore carries
                    ' a Duration and no Description.
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' The F0 format writes a whole number with no decimal places, so a value of
                    ' 1234.6 is sent as "1235" and 0 as "0".
                    .Value = G10_First.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_Second.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_Third.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_Fourth.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_Fifth.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_Sixth.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    ' The Total entry reverses the flags: Duration is left unspecified and
                    ' Description is marked present, so it is told apart from the period entries
                    ' by Description alone. G10_Total is sent as stored and is not summed from the
                    ' six period values here.
                    .DurationSpecified = False
                    .Description = EvsaTia.V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G10_Total.ToString("F0")
                End With
                ' Total is appended last, so in Monthly mode it is the seventh element.
                lstA.Add(a)
            Else

                ' Non-monthly returns fill only two period slots, with G10_First under AprOct and
                ' G10_Second under JulJan. The same G10_Second value is therefore tagged MayNov
                ' when Monthly but JulJan otherwise.
                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = G10_First.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G10_Second.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .DurationSpecified = False
                    .Description = EvsaTia.V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G10_Total.ToString("F0")
                End With
                lstA.Add(a)
            End If

            Return lstA.ToArray
        Catch ex As Exception
            ' The message box blocks until dismissed, and then execution falls through to the
            ' return below with the partial list. For example, if formatting G10_Third fails in
            ' Monthly mode, the caller gets two entries instead of seven.
            MessageBox.Show("getLateFeePaids " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Reached only after an exception, and returns the entries added before the failure,
        ' possibly none.
        Return lstA.ToArray
    End Function

    ''' <summary>
    ''' Uses the same seven-or-three layout and entry order as V4_getLateFeePaids, reading the G11
    ''' period and total values instead of the G10 ones.
    ''' </summary>
    Public Function V4_getOtherAmountPaids() As EvsaTia.V4.T_GENERAL_DATA_ONE()
        Dim lstA As New List(Of EvsaTia.V4.T_GENERAL_DATA_ONE)
        Try

            Dim a As EvsaTia.V4.T_GENERAL_DATA_ONE = Nothing

            ' As above, only the Monthly value selects the six-period form.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = G11_First.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_Second.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_Third.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_Fourth.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_Fifth.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_Sixth.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .DurationSpecified = False
                    .Description = EvsaTia.V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G11_Total.ToString("F0")
                End With
                lstA.Add(a)
            Else

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = G11_First.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    ' As in the late fee builder, G11_Second is tagged JulJan here but MayNov in
                    ' the Monthly branch.
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G11_Second.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_ONE

                With a
                    .DurationSpecified = False
                    .Description = EvsaTia.V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G11_Total.ToString("F0")
                End With
                lstA.Add(a)
            End If

            Return lstA.ToArray
        Catch ex As Exception
            ' Shows the exception text in a blocking message box and then falls through to return
            ' the entries built so far.
            MessageBox.Show("getLateFeePaids " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return lstA.ToArray
    End Function

    ''' <summary>
    ''' Returns a one-element array whose single entry carries the trimmed G11_Specification text
    ''' under the AprOct period. Unlike the amount builders, it ignores m_ReturnUnitPeriod, so the
    ''' shape is the same for every return period.
    ''' </summary>
    Public Function V4_getSpecification() As EvsaTia.V4.T_GENERAL_DATA_SPEC()
        Dim lstA As New List(Of EvsaTia.V4.T_GENERAL_DATA_SPEC)
        Try

            Dim a As EvsaTia.V4.T_GENERAL_DATA_SPEC = Nothing

            a = New EvsaTia.V4.T_GENERAL_DATA_SPEC

            With a
                .Duration = EvsaTia.V4.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                .DescriptionSpecified = False

                ' Trim removes leading and trailing white space, so "  x  " becomes "x". If
                ' G11_Specification is Nothing, Trim raises an exception and the caller receives
                ' an empty array after the message box.
                .Value = G11_Specification.Trim
            End With
            lstA.Add(a)

            Return lstA.ToArray
        Catch ex As Exception
            MessageBox.Show("getSpecification " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Reached only when building the entry fails, and since the single Add comes after the
        ' value is set, the returned array is then empty.
        Return lstA.ToArray
    End Function

    ''' <summary>
    ''' Builds the total other paid entries from the G12 values using T_GENERAL_DATA_THREE and its
    ''' own Duration and Description enumerations. It follows the same seven-or-three layout as the
    ''' G10 and G11 builders.
    ''' </summary>
    Public Function V4_getTotalOtherPaids() As EvsaTia.V4.T_GENERAL_DATA_THREE()
        Dim lstA As New List(Of EvsaTia.V4.T_GENERAL_DATA_THREE)
        Try

            Dim a As EvsaTia.V4.T_GENERAL_DATA_THREE = Nothing

            ' Monthly gives six period entries plus Total, and any other period value gives
            ' AprOct, JulJan and Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then


                a = New EvsaTia.V4.T_GENERAL_DATA_THREE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = G12_First.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_THREE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_Second.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_THREE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_Third.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_THREE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_Fourth.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_THREE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_Fifth.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_THREE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_Sixth.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_THREE

                With a
                    .DurationSpecified = False
                    .Description = EvsaTia.V4.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G12_Total.ToString("F0")
                End With
                lstA.Add(a)
            Else


                a = New EvsaTia.V4.T_GENERAL_DATA_THREE

                With a
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = G12_First.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_THREE

                With a
                    ' G12_Second is filed under JulJan here, while the Monthly branch files it
                    ' under MayNov.
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G12_Second.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V4.T_GENERAL_DATA_THREE

                With a
                    .DurationSpecified = False
                    .Description = EvsaTia.V4.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G12_Total.ToString("F0")
                End With
                lstA.Add(a)
            End If

            Return lstA.ToArray
        Catch ex As Exception
            ' Blocks on the message and then returns the partial list below rather than
            ' rethrowing, so callers cannot tell a failure from a short result.
            MessageBox.Show("getTotalOtherPaids " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return lstA.ToArray
    End Function


    ''' <summary>
    ''' Declared Friend, so only code in the same assembly can call it. Builds the same
    ''' seven-or-three layout from the G1 values but with the V6 types, so its result is a different
    ''' array type from the V4 builders even though the period names match.
    ''' </summary>
    Friend Function V6_getRevCashArrears() As EvsaTia.V6.T_GENERAL_DATA_ONE()
        Dim lstA As New List(Of EvsaTia.V6.T_GENERAL_DATA_ONE)
        Try
            ' General 1
            Dim a As EvsaTia.V6.T_GENERAL_DATA_ONE = Nothing

            ' The Monthly branch emits the six period entries for G1_First to G1_Sixth in
            ' calendar-pair order, followed by G1_Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                a = New EvsaTia.V6.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = G1_First.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V6.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Second.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V6.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Third.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V6.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Fourth.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V6.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Fifth.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V6.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Sixth.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V6.T_GENERAL_DATA_ONE

                With a
                    .DurationSpecified = False
                    .Description = EvsaTia.V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G1_Total.ToString("F0")
                End With
                lstA.Add(a)
            Else
                ' Three entries in non-monthly mode: G1_First under AprOct, G1_Second under
                ' JulJan, then G1_Total.
                a = New EvsaTia.V6.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_First.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V6.T_GENERAL_DATA_ONE

                With a
                    .Duration = EvsaTia.V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Second.ToString("F0")
                End With
                lstA.Add(a)

                a = New EvsaTia.V6.T_GENERAL_DATA_ONE

                With a
                    .DurationSpecified = False
                    .Description = EvsaTia.V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G1_Total.ToString("F0")
                End With
                lstA.Add(a)

            End If
            Return lstA.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace and uses an error
            ' icon, and without one it shows only the message text.
            If (System.Diagnostics.Debugger.IsAttached) Then
                ' In the format string, {0} is Environment.NewLine, so the text shows the method
                ' label, then Err and the message on the next line, then Stack and the trace on
                ' the line after. The OK or Cancel result is not read, so either button continues
                ' to the return below.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getRevCashArrears ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getRevCashArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after an exception, and returns the entries built before the failure,
        ' possibly none.
        Return lstA.ToArray
    End Function

End Class
