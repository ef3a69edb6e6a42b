' Converts the per-period credit figures held on clsPartI32 into arrays of V6 data objects, one
' entry per reporting slot, and groups the utilisation arrays into a single V6.EDUCREDITUTILIZED
' record. Each array builder reads the private m_ReturnUnitPeriod field to choose the slot layout:
' six Duration slots when it is Monthly, otherwise two. The values come from the First..Sixth
' properties of one row family, formatted as whole numbers. Every method catches its own
' exceptions, shows a message box and returns whatever it had built, so callers get a possibly
' short result instead of an exception.
Imports System.ComponentModel

Partial Public Class clsPartI32
    Implements INotifyPropertyChanged

#Region "V6.0"

    ''' <summary>
    ''' Builds the total-credit-taken array from the I3_2_7_* row. Each entry pairs one Duration
    ''' code with the same-position property, First through Sixth. On an exception it returns only
    ''' the entries added before the failure.
    ''' </summary>
    Friend Overloads Function V6_getTotalCreditTaken() As V6.T_GENERAL_DATA_FOUR()
        Dim retObjects As New List(Of V6.T_GENERAL_DATA_FOUR)
        Try
            ' The same variable is reassigned to a New instance before each Add, so every list
            ' entry is a separate object; reusing one instance would put one reference into the
            ' list several times, and every slot would show the last value written.
            Dim e As V6.T_GENERAL_DATA_FOUR = Nothing

            ' Monthly filers get six slots in the order AprOct, MayNov, JunDec, JulJan, AugFeb,
            ' SepMar, filled from First..Sixth. Any other period value falls to the Else branch,
            ' so only Monthly needs an exact match.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                e = New V6.T_GENERAL_DATA_FOUR
                With e
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    ' DurationSpecified is set to True with every Duration, marking the enum as
                    ' present; a serializer that follows the *Specified pattern would otherwise
                    ' leave Duration out of the output.
                    .DurationSpecified = True

                    ' "F0" gives fixed-point text with no decimal places, so a fraction is rounded
                    ' away rather than written, e.g. 1200.4 becomes "1200".
                    .Value = Me.I3_2_7_First.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_FOUR
                With e
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True

                    .Value = Me.I3_2_7_Second.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_FOUR
                With e
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True

                    .Value = Me.I3_2_7_Third.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_FOUR
                With e
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.I3_2_7_Fourth.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_FOUR
                With e
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True

                    .Value = Me.I3_2_7_Fifth.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_FOUR
                With e
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True

                    .Value = Me.I3_2_7_Sixth.ToString("F0")
                End With
                retObjects.Add(e)
            Else
                ' The non-monthly layout has two slots only: AprOct takes First and JulJan takes
                ' Second, so Third..Sixth are not read at all in this branch.
                e = New V6.T_GENERAL_DATA_FOUR
                With e
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True

                    .Value = Me.I3_2_7_First.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_FOUR
                With e
                    ' In this branch Second is filed under JulJan, whereas the monthly branch
                    ' files it under MayNov; the property-to-slot mapping depends on the period.
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.I3_2_7_Second.ToString("F0")
                End With
                retObjects.Add(e)
            End If

            ' ToArray copies the list in the order of the Add calls, so the slot order above is
            ' the order of the elements.
            Return retObjects.ToArray()
        Catch ex As Exception
            ' With a debugger attached the message includes the stack trace and offers OK/Cancel,
            ' but the button pressed is not read; both paths only inform and then fall through to
            ' the same return.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTotalCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getTotalCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' The list may be partly filled here; e.g. if reading Third throws in the monthly
            ' branch, a two-element array (AprOct, MayNov) is returned instead of six.
            Return retObjects.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the utilisation record by calling six builders in a fixed order and storing each
    ''' result in its own field. The four builders shown below catch their own exceptions, so a
    ''' failure in one of them yields a short array for that field and the remaining fields are
    ''' still filled.
    ''' </summary>
    Friend Overloads Function V6_getCenvatCreditUtilized() As V6.EDUCREDITUTILIZED
        Dim retObject As New V6.EDUCREDITUTILIZED
        Try
            With retObject
                ' Three of the arrays (rows I3_3_1, I3_3_2, I3_3_3) use the same period-dependent
                ' slot layout, so their lengths match: six for Monthly, two otherwise.
                .PYMNTEDUCESSGOODSSERVICES = Me.V6_getEduCessGoodsServicePayments()
                .EDUIPCAPITALGOODSREMCLEARANCES = Me.V6_getInputCapitalGoodsPayments()
                .EDUINTERUNITTRANSFERLTUS = Me.V6_getInterUnitTransferLtu()
                ' This field always gets a single AprOct entry, whatever the return period,
                ' because V6_getUtilizedSpecifys does not check m_ReturnUnitPeriod.
                .PLEASESPECIFYS = Me.V6_getUtilizedSpecifys()
                .EDUCENVATUTILISEDOTHERS = Me.V6_getOtherCreditUtilized()
                .EDUTOTALUTCRS = Me.V6_getTotalCreditUtilized()
            End With

            ' The caller gets a new record on each call; nothing is cached on the instance.
            Return retObject
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getCenvatCreditUtilized ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getCenvatCreditUtilized " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' If an exception reaches here, the fields assigned before it keep their values and
            ' the later ones stay at their defaults.
            Return retObject
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as V6_getTotalCreditTaken, but it builds T_GENERAL_DATA_TWO entries from the
    ''' I3_3_1_* row. The TWO type also carries a Description, which is explicitly marked as absent
    ''' on every entry.
    ''' </summary>
    Friend Overloads Function V6_getEduCessGoodsServicePayments() As V6.T_GENERAL_DATA_TWO()
        Dim retObjects As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim e As V6.T_GENERAL_DATA_TWO = Nothing

            ' Monthly gives six entries from First..Sixth; any other period gives two, AprOct from
            ' First and JulJan from Second.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    ' DescriptionSpecified = False tells a *Specified-aware serializer to omit
                    ' Description, so only Duration and Value are written for this row.
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_First.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_Second.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_Third.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_Fourth.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_Fifth.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_Sixth.ToString("F0")
                End With
                retObjects.Add(e)
            Else
                ' The layout matches the two-slot branch of V6_getTotalCreditTaken, so both rows
                ' line up slot for slot for a non-monthly return.
                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_First.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_1_Second.ToString("F0")
                End With
                retObjects.Add(e)
            End If

            ' The element order follows the Add calls: AprOct first and, when monthly, SepMar
            ' last.
            Return retObjects.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessGoodsServicePayments ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getEduCessGoodsServicePayments " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' On failure only the entries added before the exception are returned; the array is
            ' never Nothing because retObjects is created before the Try.
            Return retObjects.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Same structure as V6_getEduCessGoodsServicePayments, reading the I3_3_2_* row instead. A
    ''' change to the slot layout must be made in every sibling builder to keep the arrays aligned.
    ''' </summary>
    Friend Overloads Function V6_getInputCapitalGoodsPayments() As V6.T_GENERAL_DATA_TWO()
        Dim retObjects As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim e As V6.T_GENERAL_DATA_TWO = Nothing

            ' The period is read on every call, so changing m_ReturnUnitPeriod between calls
            ' changes the array length from one call to the next.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_First.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_Second.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_Third.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_Fourth.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_Fifth.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_Sixth.ToString("F0")
                End With
                retObjects.Add(e)
            Else
                ' Non-monthly: two entries, AprOct from First and JulJan from Second.
                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_First.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_2_Second.ToString("F0")
                End With
                retObjects.Add(e)
            End If

            Return retObjects.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getInputCapitalGoodsPayments ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getInputCapitalGoodsPayments " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' A partial result here still goes into the record built by V6_getCenvatCreditUtilized
            ' without any sign that it is short.
            Return retObjects.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Same structure again for the I3_3_3_* row; the value for each Duration comes from the
    ''' property in the same position.
    ''' </summary>
    Friend Overloads Function V6_getInterUnitTransferLtu() As V6.T_GENERAL_DATA_TWO()
        Dim retObjects As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim e As V6.T_GENERAL_DATA_TWO = Nothing

            ' Monthly: six slots from First..Sixth. Other periods: two, so Third..Sixth are
            ' ignored.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_First.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_Second.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_Third.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_Fourth.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_Fifth.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_Sixth.ToString("F0")
                End With
                retObjects.Add(e)
            Else
                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    ' As in the sibling builders, First is written to AprOct in both branches, so
                    ' only the later slots move when the period changes.
                    .Value = Me.I3_3_3_First.ToString("F0")
                End With
                retObjects.Add(e)

                e = New V6.T_GENERAL_DATA_TWO
                With e
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False
                    .Value = Me.I3_3_3_Second.ToString("F0")
                End With
                retObjects.Add(e)
            End If

            Return retObjects.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getInterUnitTransferLtu ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getInterUnitTransferLtu " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Whatever was added before an exception is returned, possibly an empty array.
            Return retObjects.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Returns a one-element array holding the free-text details of other credit utilised, placed
    ''' in the AprOct slot. It does not branch on the return period.
    ''' </summary>
    Friend Overloads Function V6_getUtilizedSpecifys() As V6.T_GENERAL_DATA_SPEC()
        Dim retObjects As New List(Of V6.T_GENERAL_DATA_SPEC)
        Try
            Dim e As V6.T_GENERAL_DATA_SPEC = Nothing

            ' Only AprOct is produced, so for a monthly return this array has one entry while the
            ' value arrays have six.
            e = New V6.T_GENERAL_DATA_SPEC
            With e
                .Duration = V6.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True

                .DescriptionSpecified = False
                ' Trim removes leading and trailing whitespace, so text made only of spaces is
                ' sent as an empty string. If OtherCreditUtilizedDetails is Nothing, calling Trim
                ' throws, the Catch runs and an empty array is returned.
                .Value = Me.OtherCreditUtilizedDetails.Trim()
            End With
            retObjects.Add(e)

            ' On success the array always has exactly one element.
            Return retObjects.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getUtilizedSpecifys ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V6.getUtilizedSpecifys " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Because the exception can only occur before the Add, this path returns an empty
            ' array.
            Return retObjects.ToArray()
        End Try
    End Function
#End Region

End Class
