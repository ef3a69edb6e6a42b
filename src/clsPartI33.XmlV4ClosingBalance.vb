' Builds the closing-balance entries for the V4 XML data as an array of T_GENERAL_DATA_FOUR items,
' each pairing a duration code with a whole-number value taken from the I3_4_* fields in order. A
' monthly return unit period gives six entries from six fields, and any other period gives two. On
' an error the message is shown and the entries built so far are still returned.
Imports System.ComponentModel
Imports EvsaTia.V4

Partial Public Class clsPartI33
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' The entry order in the returned array follows the order of the Add calls below.
    ''' </summary>
    Private Function V4_getClosingBalance() As V4.T_GENERAL_DATA_FOUR()
        Dim mList As List(Of V4.T_GENERAL_DATA_FOUR) = New List(Of V4.T_GENERAL_DATA_FOUR)
        Dim mRet As V4.T_GENERAL_DATA_FOUR()

        Try
            Dim mValue As V4.T_GENERAL_DATA_FOUR = Nothing

            ' Monthly returns get six overlapping windows, AprOct through SepMar, fed from
            ' I3_4_First through I3_4_Sixth.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                mValue = New V4.T_GENERAL_DATA_FOUR
                With mValue
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    ' XmlSerializer writes Duration only when DurationSpecified is True, so
                    ' dropping this line would drop the duration from the output.
                    .DurationSpecified = True
                    ' "F0" formats with no decimals and no group separators, so 1234.4 becomes
                    ' "1234".
                    .Value = I3_4_First.ToString("F0")
                End With
                mList.Add(mValue)

                mValue = New V4.T_GENERAL_DATA_FOUR
                With mValue
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_4_Second.ToString("F0")
                End With
                mList.Add(mValue)

                mValue = New V4.T_GENERAL_DATA_FOUR
                With mValue
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_4_Third.ToString("F0")
                End With
                mList.Add(mValue)

                mValue = New V4.T_GENERAL_DATA_FOUR
                With mValue
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Fourth.ToString("F0")
                End With
                mList.Add(mValue)

                mValue = New V4.T_GENERAL_DATA_FOUR
                With mValue
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_4_Fifth.ToString("F0")
                End With
                mList.Add(mValue)

                mValue = New V4.T_GENERAL_DATA_FOUR
                With mValue
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_4_Sixth.ToString("F0")
                End With
                mList.Add(mValue)
            Else
                mValue = New V4.T_GENERAL_DATA_FOUR
                With mValue
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_4_First.ToString("F0")
                End With
                mList.Add(mValue)

                mValue = New V4.T_GENERAL_DATA_FOUR
                With mValue
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Second.ToString("F0")
                End With
                mList.Add(mValue)
            End If

            mRet = mList.ToArray

        Catch ex As Exception
            ' The message box blocks until it is dismissed.
            MessageBox.Show("getClosingBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returns the entries added before the failure, which can be an empty array but never
            ' Nothing.
            mRet = mList.ToArray
        End Try

        Return mRet
    End Function
End Class
