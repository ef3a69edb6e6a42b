' Builds the per-period value arrays for the credit-taken part of a V5 return object from the
' class's I3_2_x numeric fields and its free-text details field. Each of the four numeric builders
' reads the shared m_ReturnUnitPeriod field. When it is Monthly, a builder emits six
' T_GENERAL_DATA_TWO entries tagged AprOct through SepMar from its First to Sixth fields;
' otherwise it emits two entries tagged AprOct and JulJan from only First and Second. The fifth
' builder wraps the trimmed details text in a single T_GENERAL_DATA_SPEC entry. All five share the
' same error handling and return an array even after an exception, holding whatever entries were
' added before it.
Imports System.ComponentModel


Partial Public Class clsPartI33
    Implements INotifyPropertyChanged


#Region " Common Properties enReturnUnitPeriod"


#End Region

#Region "PART I 3.2- Credit Taken Forward"

    ''' <summary>
    ''' Turns the I3_2_3 First to Sixth fields into duration-tagged entries. The count and tags
    ''' depend on m_ReturnUnitPeriod at call time, so that field must be set before this runs. For
    ''' example, a Monthly unit with I3_2_3_First = 1200 and the rest 0 gives six entries valued
    ''' "1200", "0", "0", "0", "0", "0". Any other period value gives two entries, "1200" and "0".
    ''' </summary>
    Private Function V5_getDirectInputServices() As V5.T_GENERAL_DATA_TWO()
        ' The list is created outside the Try so the Catch block can still return the entries
        ' built before a failure.
        Dim lstResult As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim mObj As V5.T_GENERAL_DATA_TWO = Nothing
            ' Only the exact Monthly value takes this branch; every other enReturnUnitPeriod value
            ' falls to the two-entry Else branch below.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' A new instance is created for each entry, so reassigning mObj afterwards leaves
                ' the objects already in the list untouched.
                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    ' Under the XmlSerializer Specified convention, DurationSpecified = True makes
                    ' the optional Duration get written, while DescriptionSpecified = False keeps
                    ' Description out of the output.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 formats the number with no decimal places and rounds any fraction, so
                    ' 1234.6 is written as "1235".
                    .Value = I3_2_3_First.ToString("F0")
                End With
                lstResult.Add(mObj)

                ' Entries are added in Duration order AprOct, MayNov, JunDec, JulJan, AugFeb,
                ' SepMar, each window starting one month later than the one before. The First to
                ' Sixth fields map onto them in that same order, so the order of these blocks
                ' fixes the order in the output array.
                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Second.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Third.ToString("F0")
                End With
                lstResult.Add(mObj)


                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Fourth.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Fifth.ToString("F0")
                End With
                lstResult.Add(mObj)


                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Sixth.ToString("F0")
                End With
                lstResult.Add(mObj)

            Else

                ' In this branch I3_2_3_First is reused for AprOct and I3_2_3_Second goes to
                ' JulJan. The Third to Sixth fields are not read here, so values left in them do
                ' not reach the output for a non-Monthly unit.
                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_First.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Second.ToString("F0")
                End With
                lstResult.Add(mObj)
            End If

            ' ToArray copies the list into a new array sized to the entries added: six for
            ' Monthly, two otherwise.
            Return lstResult.ToArray

        Catch ex As Exception
            ' With a debugger attached, the message joins the method label, the exception text and
            ' the stack trace with new lines. OKCancel is offered, but the button pressed is not
            ' read.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getDirectInputServices ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the label and the exception message are shown, with an
                ' information icon.
                MessageBox.Show("V5.getDirectInputServices " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The partly filled list is returned rather than rethrown. Callers get an array with
            ' fewer entries than the period calls for and no signal beyond the message box.
            Return lstResult.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Same layout as the I3_2_3 builder, but it reads the I3_2_4 fields. Monthly yields six
    ''' entries from First to Sixth, and any other period yields AprOct and JulJan from First and
    ''' Second.
    ''' </summary>
    Private Function V5_getInputServiceDistributor() As V5.T_GENERAL_DATA_TWO()
        Dim lstResult As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim mObj As V5.T_GENERAL_DATA_TWO = Nothing
            ' The branch test is repeated in each builder instead of shared, so a change to the
            ' period rule has to be made in all four.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_First.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Second.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Third.ToString("F0")
                End With
                lstResult.Add(mObj)


                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Fourth.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Fifth.ToString("F0")
                End With
                lstResult.Add(mObj)


                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Sixth.ToString("F0")
                End With
                lstResult.Add(mObj)

            Else

                ' For a non-Monthly unit, I3_2_4_Second is tagged JulJan rather than MayNov,
                ' matching the two-window layout used in the other builders.
                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_First.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Second.ToString("F0")
                End With
                lstResult.Add(mObj)
            End If

            ' The result has six elements for Monthly and two otherwise, in the same Duration
            ' order as the other builders.
            Return lstResult.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                ' The label text in the message names this builder, which is the only clue to the
                ' failing section when several builders run in sequence.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getInputServiceDistributor ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getInputServiceDistributor " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the entries added before the exception, possibly none, instead of
            ' propagating the error.
            Return lstResult.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the I3_2_5 entries with the same six-or-two layout driven by m_ReturnUnitPeriod; only
    ''' the source fields and the message label differ from the builders above.
    ''' </summary>
    Private Function V5_getPaymentLtuInterUnitTransfer() As V5.T_GENERAL_DATA_TWO()
        Dim lstResult As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim mObj As V5.T_GENERAL_DATA_TWO = Nothing
            ' A Monthly unit reads all six I3_2_5 fields; other periods read only the first two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    ' AprOct is always the first entry in both branches, so index 0 of the result
                    ' always comes from I3_2_5_First when no exception occurs.
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_First.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Second.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Third.ToString("F0")
                End With
                lstResult.Add(mObj)


                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Fourth.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Fifth.ToString("F0")
                End With
                lstResult.Add(mObj)


                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Sixth.ToString("F0")
                End With
                lstResult.Add(mObj)

            Else

                ' Non-Monthly output skips the Third to Sixth fields entirely.
                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_First.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_5_Second.ToString("F0")
                End With
                lstResult.Add(mObj)
            End If

            ' Returns an array of six or two entries, each value already formatted as a
            ' whole-number string.
            Return lstResult.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getPaymentLtuInterUnitTransfer ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getPaymentLtuInterUnitTransfer " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After an exception, the array may be shorter than expected, so consumers cannot
            ' assume a fixed length.
            Return lstResult.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the I3_2_6 entries with the same period-driven layout as the other numeric builders.
    ''' For a non-Monthly unit with I3_2_6_First = 50.4 and I3_2_6_Second = 75, the result is two
    ''' entries, AprOct "50" and JulJan "75".
    ''' </summary>
    Private Function V5_getOtherCreditTaken() As V5.T_GENERAL_DATA_TWO()
        Dim lstResult As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim mObj As V5.T_GENERAL_DATA_TWO = Nothing
            ' The period is read once per call, so changing m_ReturnUnitPeriod afterwards does not
            ' alter an array already returned.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_First.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Second.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Third.ToString("F0")
                End With
                lstResult.Add(mObj)


                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Fourth.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Fifth.ToString("F0")
                End With
                lstResult.Add(mObj)


                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Sixth.ToString("F0")
                End With
                lstResult.Add(mObj)

            Else

                ' The first two I3_2_6 fields are reused here under AprOct and JulJan.
                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_First.ToString("F0")
                End With
                lstResult.Add(mObj)

                mObj = New V5.T_GENERAL_DATA_TWO
                With mObj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Second.ToString("F0")
                End With
                lstResult.Add(mObj)
            End If

            ' Six entries for Monthly, two otherwise, in the Duration order used throughout this
            ' region.
            Return lstResult.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getOtherCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getOtherCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Any entries built before the failure are still returned.
            Return lstResult.ToArray
        End Try
    End Function


    ''' <summary>
    ''' Wraps the details text in a single entry tagged AprOct. This happens whatever
    ''' m_ReturnUnitPeriod holds, so unlike the numeric builders the result has at most one element.
    ''' </summary>
    Private Function V5_getTakenSpecifys() As V5.T_GENERAL_DATA_SPEC()
        Dim lstResult As New List(Of V5.T_GENERAL_DATA_SPEC)
        Try
            Dim mObj As V5.T_GENERAL_DATA_SPEC = Nothing
            ' A fresh instance is created; no list of earlier entries is involved, since only one
            ' entry is ever added.
            mObj = New V5.T_GENERAL_DATA_SPEC
            With mObj
                ' The SPEC type has its own Duration enumeration, separate from the one used by
                ' T_GENERAL_DATA_TWO, though the member name AprOct matches.
                .Duration = V5.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' Leading and trailing spaces are removed before the text is stored.
                .Value = OtherCreditTakenDetails.Trim
            End With
            ' If OtherCreditTakenDetails is Nothing, calling Trim throws a NullReferenceException
            ' before this Add. The Catch then shows the message and returns an empty array.
            lstResult.Add(mObj)

            ' Normally returns a one-element array. Text made only of spaces still produces an
            ' entry, with its value trimmed away to nothing.
            Return lstResult.ToArray

        Catch ex As Exception
            ' The error reporting follows the same debugger-dependent pattern as the numeric
            ' builders, differing only in the label.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTakenSpecifys ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTakenSpecifys " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure the list is still empty, because the only Add comes after the Trim call,
            ' so this returns a zero-length array.
            Return lstResult.ToArray
        End Try
    End Function

#End Region

End Class
