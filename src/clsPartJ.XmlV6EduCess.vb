' Converts the per-period Double slots of clsPartJ into arrays of duration-tagged entries for the
' V6 serializable types, and assembles the education cess block from those arrays. Each getter
' reads m_ReturnUnitPeriod. Monthly yields six entries from the First to Sixth slots of one J
' group, in the fixed order AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar. Any other value yields
' two entries, AprOct and JulJan, taken from the First and Second slots. V6_getEduCessDistributed
' calls the J21, J22 and J23 getters plus two more and stores each result in one field of a
' V6.EDUCESSCENVATCRS. Each getter here catches its own exceptions, shows a message box and
' returns whatever it had built so far.
Imports System.ComponentModel

Partial Public Class clsPartJ
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' J23_Sixth exists only here as an auto property; the other J15 to J23 slots are full
    ''' properties in the last pieces.
    ''' </summary>
    Public Property J23_Sixth As Double


    ''' <summary>
    ''' Builds the closing-balance entries from the J15 slots. Entries are appended in period order,
    ''' so a position in the array identifies the period. In a monthly result, index 3 is JulJan
    ''' from J15_Fourth. In the non-monthly result, JulJan is at index 1 and comes from J15_Second.
    ''' </summary>
    Friend Function V6_getClosingBalance() As V6.T_GENERAL_DATA_FOUR()

        ' The entries are collected in a list declared outside the Try so the catch block can
        ' still return the ones added before a failure.
        Dim t As New List(Of V6.T_GENERAL_DATA_FOUR)
        Try
            Dim _t As V6.T_GENERAL_DATA_FOUR = Nothing
            ' This is an exact comparison with Monthly, so every other enumeration value falls
            ' through to the two-entry branch, not only a half-yearly one.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Apr-Oct
                _t = New V6.T_GENERAL_DATA_FOUR
                ' _t is given a new object before each With block. Reusing one instance would make
                ' every list element the same reference, all holding the last duration and value
                ' written.
                With _t
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    ' Under the XmlSerializer convention, a matching ...Specified flag must be
                    ' True for the optional Duration to be written. Left False, the entry would be
                    ' serialized without its period.
                    .DurationSpecified = True
                    ' F0 formats the Double with no decimal places, rounding rather than cutting
                    ' off. For example, 1234.6 becomes "1235", 1234.4 becomes "1234" and -12.3
                    ' becomes "-12".
                    .Value = J15_First.ToString("F0")
                End With

                t.Add(_t)

                ' May - Nov
                _t = New V6.T_GENERAL_DATA_FOUR
                With _t
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = J15_Second.ToString("F0")
                End With

                t.Add(_t)

                ' Jun - Dec
                _t = New V6.T_GENERAL_DATA_FOUR
                With _t
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = J15_Third.ToString("F0")
                End With

                t.Add(_t)

                ' Jul - Jan
                _t = New V6.T_GENERAL_DATA_FOUR
                With _t
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J15_Fourth.ToString("F0")
                End With

                t.Add(_t)

                ' Aug - Feb
                _t = New V6.T_GENERAL_DATA_FOUR
                With _t
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = J15_Fifth.ToString("F0")
                End With

                t.Add(_t)

                ' Sep - Mar
                _t = New V6.T_GENERAL_DATA_FOUR
                With _t
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = J15_Sixth.ToString("F0")
                End With

                t.Add(_t)


            Else ' This is half yearly else

                ' In the non-monthly branch only AprOct and JulJan are produced, from J15_First
                ' and J15_Second, so J15_Third to J15_Sixth are not read.
                _t = New V6.T_GENERAL_DATA_FOUR
                With _t
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = J15_First.ToString("F0")
                End With

                t.Add(_t)

                ' Jul - Jan
                _t = New V6.T_GENERAL_DATA_FOUR
                With _t
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J15_Second.ToString("F0")
                End With

                t.Add(_t)

            End If
            ' ToArray copies the list into a new array of 6 elements for Monthly and 2 otherwise.
            Return t.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message also carries the stack trace. In the format
            ' string, {0} inserts a line break before the error text and before the stack. The
            ' dialog result is never read, so choosing OK or Cancel leads to the same return.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getClosingBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getClosingBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' Returns only the entries added before the exception, so the caller can receive fewer
            ' than 6 or 2 elements, down to an empty array.
            Return t.ToArray

        End Try
    End Function

    ''' <summary>
    ''' Fills one V6.EDUCESSCENVATCRS with five cess arrays, calling the getters in field order. The
    ''' three getters shown in this file each read m_ReturnUnitPeriod on their own. Their arrays
    ''' therefore share the same length and duration sequence as long as that field does not change
    ''' during the call.
    ''' </summary>
    Friend Function V6_getEduCessDistributed() As V6.EDUCESSCENVATCRS
        Dim t As New V6.EDUCESSCENVATCRS
        Try
            ' Opening balances come from the J21 slots, input services from J22 and distributed
            ' credits from J23. The remaining two fields are filled by
            ' V6_getEduCessNonDistributableCredits and V6_getEduCessClosingBalance.
            With t
                .OPBALEDUCESSCRS = V6_getEduCessOpeningBalance() ' Opening Balance
                .INPUTSERVICEEDUCESSCRS = V6_getEduCessInputServices() ' Input service
                .EDUCESSDSTRBTDCRS = V6_getEduCessDistributedCredits() ' Now get distributed credits
                .EDUCESSNODSTRBTDCRS = V6_getEduCessNonDistributableCredits()
                .EDUCLOSINGBALANCES = V6_getEduCessClosingBalance()
            End With
            ' The object is returned as built. Callers get the arrays exactly as the getters
            ' produced them, including shortened ones from a getter that caught its own error.
            Return t
        Catch ex As Exception
            ' The message box uses the same two layouts as the per-period getters, labelled with
            ' this method's name.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessDistributed ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessDistributed " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' If a call throws out of the With block, fields assigned before it keep their arrays.
            ' Later fields keep whatever the new object started with, and that partly filled
            ' object is returned.
            Return t


        End Try
    End Function


    ''' <summary>
    ''' Builds opening-balance entries from the J21 slots with the same duration layout as
    ''' V6_getClosingBalance. It produces T_GENERAL_DATA_TWO entries, which also expose a
    ''' DescriptionSpecified flag.
    ''' </summary>
    Friend Function V6_getEduCessOpeningBalance() As V6.T_GENERAL_DATA_TWO()
        Dim t As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim _t As V6.T_GENERAL_DATA_TWO = Nothing
            ' Monthly gives six entries from J21_First to J21_Sixth; any other period gives two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Apr-Oct
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    ' With DescriptionSpecified False, the optional Description is left out when
                    ' serialized, so each entry carries only its duration and value.
                    .DescriptionSpecified = False
                    ' The slot's Double is rounded to a whole number, so 5000.5 and 5001.4 both
                    ' become "5001" here.
                    .Value = J21_First.ToString("F0")
                End With

                t.Add(_t)

                ' May - Nov
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Second.ToString("F0")
                End With

                t.Add(_t)

                ' Jun - Dec
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Third.ToString("F0")
                End With

                t.Add(_t)

                ' Jul - Jan
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Fourth.ToString("F0")
                End With

                t.Add(_t)

                ' Aug - Feb
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Fifth.ToString("F0")
                End With

                t.Add(_t)

                ' Sep - Mar
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Sixth.ToString("F0")
                End With

                t.Add(_t)


            Else ' This is half yearly else

                ' The non-monthly branch maps J21_First to AprOct and J21_Second to JulJan.
                ' J21_Third to J21_Sixth are not read.
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_First.ToString("F0")
                End With

                t.Add(_t)

                ' Jul - Jan
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Second.ToString("F0")
                End With

                t.Add(_t)

            End If
            ' The result has 6 entries for Monthly and 2 otherwise.
            Return t.ToArray
        Catch ex As Exception
            ' On failure the method reports through a message box instead of rethrowing, so
            ' V6_getEduCessDistributed still receives an array.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessOpeningBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessOpeningBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' Returns the entries added before the failure, possibly none.
            Return t.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the input-service entries from the J22 slots. It uses the same six-or-two duration
    ''' layout as the opening-balance getter, so index i of both arrays refers to the same period.
    ''' </summary>
    Friend Function V6_getEduCessInputServices() As V6.T_GENERAL_DATA_TWO()
        Dim t As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim _t As V6.T_GENERAL_DATA_TWO = Nothing
            ' Monthly reads all six J22 slots; any other period reads only J22_First and
            ' J22_Second.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Apr-Oct
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' As with the other groups, F0 turns for example 750.2 into "750".
                    .Value = J22_First.ToString("F0")
                End With

                t.Add(_t)

                ' May - Nov
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Second.ToString("F0")
                End With

                t.Add(_t)

                ' Jun - Dec
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Third.ToString("F0")
                End With

                t.Add(_t)

                ' Jul - Jan
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Fourth.ToString("F0")
                End With

                t.Add(_t)

                ' Aug - Feb
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Fifth.ToString("F0")
                End With

                t.Add(_t)

                ' Sep - Mar
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Sixth.ToString("F0")
                End With

                t.Add(_t)


            Else ' This is half yearly else

                ' The non-monthly branch maps J22_First to AprOct and J22_Second to JulJan.
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_First.ToString("F0")
                End With

                t.Add(_t)

                ' Jul - Jan
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Second.ToString("F0")
                End With

                t.Add(_t)

            End If
            ' Array length is 6 for Monthly and 2 otherwise.
            Return t.ToArray
        Catch ex As Exception
            ' The exception is shown and not rethrown, so the caller cannot tell a short array
            ' from a normal one except by its length.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessInputServices ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessInputServices " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' Returns the entries added so far.
            Return t.ToArray

        End Try
    End Function

    ''' <summary>
    ''' Builds the distributed-credit entries from the J23 slots with the same six-or-two layout.
    ''' The result is stored in EDUCESSDSTRBTDCRS by V6_getEduCessDistributed.
    ''' </summary>
    Friend Function V6_getEduCessDistributedCredits() As V6.T_GENERAL_DATA_TWO()
        Dim t As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim _t As V6.T_GENERAL_DATA_TWO = Nothing
            ' Monthly reads J23_First to J23_Sixth; any other period reads only J23_First and
            ' J23_Second.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Apr-Oct
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_First.ToString("F0")
                End With

                t.Add(_t)

                ' May - Nov
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Second.ToString("F0")
                End With

                t.Add(_t)

                ' Jun - Dec
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Third.ToString("F0")
                End With

                t.Add(_t)

                ' Jul - Jan
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Fourth.ToString("F0")
                End With

                t.Add(_t)

                ' Aug - Feb
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Fifth.ToString("F0")
                End With

                t.Add(_t)

                ' Sep - Mar
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' J23_Sixth is the auto property declared at the top of this file, so
                    ' assigning it raises no PropertyChanged event. Its value is read here like
                    ' any other slot.
                    .Value = J23_Sixth.ToString("F0")
                End With

                t.Add(_t)


            Else ' This is half yearly else

                ' The non-monthly branch maps J23_First to AprOct and J23_Second to JulJan.
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_First.ToString("F0")
                End With

                t.Add(_t)

                ' Jul - Jan
                _t = New V6.T_GENERAL_DATA_TWO
                With _t
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Second.ToString("F0")
                End With

                t.Add(_t)

            End If
            ' The result has 6 entries for Monthly and 2 otherwise.
            Return t.ToArray
        Catch ex As Exception
            ' The message box is labelled with this method's name so the failing getter can be
            ' identified.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessDistributedCredits ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessDistributedCredits " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' Returns the entries added before the failure.
            Return t.ToArray

        End Try
    End Function

End Class
