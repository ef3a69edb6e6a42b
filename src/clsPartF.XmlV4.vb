' Builds the per-period rows for five sections of a V4 return as arrays of V4.T_GENERAL_DATA_ONE,
' one function per property group F1 through F5. Each function reads m_ReturnUnitPeriod once and
' picks a layout: Monthly gives seven rows (six duration-tagged rows from First through Sixth,
' then a Total row), and any other value gives three rows (First, Second, Total). Values are taken
' from the group's properties as they stand and only formatted here; nothing is summed or checked.
' The functions only read shared state, so they can be called in any order and any number of
' times, each returning a new array. On an exception each one shows a message box and returns the
' rows built so far instead of throwing.
Imports System.ComponentModel

Partial Public Class clsPartF
    Implements INotifyPropertyChanged

#Region "SHE_Cess"

#Region "SHE_Cess_PaidInCash"
    ''' <summary>
    ''' Builds the F1 rows in a fixed order: Monthly yields AprOct, MayNov, JunDec, JulJan, AugFeb,
    ''' SepMar and then Total, so Total sits at index 6; otherwise it yields AprOct, JulJan and
    ''' Total, with Total at index 2. Callers that read rows by position must allow for both
    ''' lengths.
    ''' </summary>
    Public Function V4_getSHECessPaidInCash() As V4.T_GENERAL_DATA_ONE()


        ' Declared outside the Try so that the Catch can still return whatever entries were added
        ' before a failure.
        Dim ls As New List(Of V4.T_GENERAL_DATA_ONE)
        ' This one variable is reused, but each block assigns a New instance before filling it.
        ' Refilling the same object would leave the list holding several references to one entry,
        ' all carrying the last values.
        Dim oT_GENERAL_DATA_ONE As V4.T_GENERAL_DATA_ONE
        Try
            ' Both branches overwrite this before any use.
            oT_GENERAL_DATA_ONE = Nothing
            ' Only Monthly selects the seven-row layout. Every other value of m_ReturnUnitPeriod
            ' falls through to the three-row Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    ' In this branch the six properties First through Sixth map, in order, onto
                    ' the six Duration values.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    ' Period rows set DurationSpecified True and DescriptionSpecified False, and
                    ' the Total row does the reverse. Each entry therefore marks exactly one of
                    ' the two fields as the one that applies.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 writes the number with no decimal places and rounds rather than
                    ' truncates. For example, 1234.6 becomes "1235" and 1234.4 becomes "1234".
                    .Value = Me.F1_First.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F1_Second.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F1_Third.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F1_Fourth.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F1_Fifth.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F1_Sixth.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)


                ' The Total row leaves Duration at its default value. DurationSpecified False is
                ' what sets it apart from the period rows, not the field's contents.
                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' F1_Total is written as given and is not summed from the rows above. The
                    ' Total row agrees with them only if the property already does.
                    .Value = Me.F1_Total.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)
            Else
                ' Non-monthly layout with only two period rows. F1_First goes under AprOct as in
                ' the monthly branch, but F1_Second goes under JulJan instead of MayNov, so what
                ' the Second property stands for depends on m_ReturnUnitPeriod.
                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F1_First.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F1_Second.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .DurationSpecified = False
                    ' Same Total entry as in the monthly branch, here the third and last row.
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.F1_Total.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)
            End If

            ' Each call builds a new list and array, so a caller can change the returned entries
            ' without affecting later calls.
            Return ls.ToArray()

        Catch ex As Exception
            ' Any exception from a property getter or from building an entry is shown to the user
            ' rather than passed up. The message text names the method without its V4_ prefix.
            MessageBox.Show("getSHECessPaidInCash " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returns only the entries added before the failure. For example, a throw while
            ' reading F1_Third in monthly mode gives a two-row array (AprOct, MayNov) with no
            ' Total row.
            Return ls.ToArray()
        End Try


    End Function


#End Region

#Region "SHE_Cess_PaidByCenvatCredit"
    ''' <summary>
    ''' Same row layout and period mapping as V4_getSHECessPaidInCash, fed from the F2 properties.
    ''' The five functions repeat this layout independently, so a change to the order in one does
    ''' not reach the others.
    ''' </summary>
    Public Function V4_getSHECessPaidByCenvatCredit() As V4.T_GENERAL_DATA_ONE()
        Dim ls As New List(Of V4.T_GENERAL_DATA_ONE)
        Dim oT_GENERAL_DATA_ONE As V4.T_GENERAL_DATA_ONE
        Try
            oT_GENERAL_DATA_ONE = Nothing
            ' Monthly: seven rows from F2_First through F2_Sixth plus F2_Total; any other period:
            ' three rows.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F2_First.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F2_Second.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F2_Third.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    ' In monthly mode F2_Fourth fills the JulJan slot, the same slot that
                    ' F2_Second fills in the non-monthly layout.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F2_Fourth.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F2_Fifth.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F2_Sixth.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)


                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' F2_Total is taken as stored and is not recomputed from the six values above.
                    .Value = Me.F2_Total.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)
            Else

                ' Two period rows: F2_First under AprOct and F2_Second under JulJan, followed by
                ' the Total row.
                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F2_First.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F2_Second.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)


                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.F2_Total.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)
            End If

            ' Returns seven entries in monthly mode and three otherwise, unless an exception cut
            ' the build short.
            Return ls.ToArray()

        Catch ex As Exception
            ' On failure the user sees the message, and the caller gets a possibly shorter array
            ' rather than an exception.
            MessageBox.Show("getSHECessPaidByCenvatCredit " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ls.ToArray()
        End Try
    End Function
#End Region

#Region "SHE_TaxRuleSixOneAs"
    ''' <summary>
    ''' Builds the F3 rows with the same two layouts as the functions above: seven entries for
    ''' Monthly and three for every other period.
    ''' </summary>
    Public Function V4_getTaxRuleSixOneAs() As V4.T_GENERAL_DATA_ONE()
        Dim ls As New List(Of V4.T_GENERAL_DATA_ONE)
        Dim oT_GENERAL_DATA_ONE As V4.T_GENERAL_DATA_ONE
        Try
            oT_GENERAL_DATA_ONE = Nothing
            ' The branch choice depends only on m_ReturnUnitPeriod at the moment of the call, so
            ' changing it between calls changes the length of the next result.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F3_First.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F3_Second.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F3_Third.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F3_Fourth.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F3_Fifth.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F3_Sixth.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)


                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' F3_Total is formatted with F0 like the period values. A total of 99.5 is
                    ' written as "100", whatever the rounded rows add up to.
                    .Value = Me.F3_Total.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)
            Else

                ' Non-monthly: F3_First becomes the AprOct row and F3_Second the JulJan row,
                ' followed by Total.
                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F3_First.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F3_Second.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.F3_Total.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)
            End If

            ' Each entry is a separate instance, so the returned array holds no shared references.
            Return ls.ToArray()

        Catch ex As Exception
            ' Reports the failure by the method name and returns the partial list, so a missing
            ' Total row means the build stopped early.
            MessageBox.Show("getTaxRuleSixOneAs " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ls.ToArray()
        End Try
    End Function
#End Region

#Region "SHE_ExcessPaidEarlierAdjusts6_3"
    ''' <summary>
    ''' Builds the F4 rows with the same Monthly and non-monthly layouts, reading F4_First through
    ''' F4_Sixth and F4_Total.
    ''' </summary>
    Public Function V4_getExcessPaidEarlierAdjusts6_3() As V4.T_GENERAL_DATA_ONE()
        Dim ls As New List(Of V4.T_GENERAL_DATA_ONE)
        Dim oT_GENERAL_DATA_ONE As V4.T_GENERAL_DATA_ONE
        Try
            oT_GENERAL_DATA_ONE = Nothing
            ' Monthly builds six period rows and then Total; any other period builds two period
            ' rows and then Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F4_First.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F4_Second.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F4_Third.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F4_Fourth.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F4_Fifth.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F4_Sixth.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)


                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The Total row carries its Description and has DurationSpecified False, so
                    ' the Duration field is not the one that applies to it.
                    .Value = Me.F4_Total.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)
            Else

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F4_First.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                ' In this branch the Second value is labelled JulJan, not MayNov as in the monthly
                ' layout.
                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F4_Second.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)

                oT_GENERAL_DATA_ONE = New V4.T_GENERAL_DATA_ONE
                With oT_GENERAL_DATA_ONE
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.F4_Total.ToString("F0")
                End With
                ls.Add(oT_GENERAL_DATA_ONE)
            End If

            Return ls.ToArray()

        Catch ex As Exception
            ' Shows the exception text and returns what was built, possibly an empty array if the
            ' first property read failed.
            MessageBox.Show("getExcessPaidEarlierAdjusts6_3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ls.ToArray()
        End Try


    End Function
#End Region

#Region "SHE_ExcessPaidEarlierAdjusts4A"
    ''' <summary>
    ''' Builds the F5 rows. It has the same structure as the other four functions and only a shorter
    ''' local name.
    ''' </summary>
    Public Function V4_getExcessPaidEarlierAdjusts4A() As V4.T_GENERAL_DATA_ONE()
        Dim ls As New List(Of V4.T_GENERAL_DATA_ONE)
        ' Given a New instance before each Add, for the same reason as in the functions above.
        Dim t As V4.T_GENERAL_DATA_ONE
        Try
            t = Nothing
            ' Monthly yields seven entries from F5_First through F5_Sixth plus F5_Total; any other
            ' period yields three.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F5_First.ToString("F0")
                End With
                ls.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F5_Second.ToString("F0")
                End With
                ls.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F5_Third.ToString("F0")
                End With
                ls.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F5_Fourth.ToString("F0")
                End With
                ls.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F5_Fifth.ToString("F0")
                End With
                ls.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F5_Sixth.ToString("F0")
                End With
                ls.Add(t)


                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' F5_Total is written as stored, with F0 rounding to a whole number and no
                    ' check against the rows above.
                    .Value = Me.F5_Total.ToString("F0")
                End With
                ls.Add(t)
            Else
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F5_First.ToString("F0")
                End With
                ls.Add(t)

                ' In the non-monthly layout the JulJan row takes F5_Second, so F5_Third through
                ' F5_Sixth are never read in this branch.
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.F5_Second.ToString("F0")
                End With
                ls.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.F5_Total.ToString("F0")
                End With
                ls.Add(t)
            End If

            ' Returns the array in the fixed row order, with Total always last when the build
            ' completes.
            Return ls.ToArray()

        Catch ex As Exception
            ' Any exception ends the build early. The user is shown the message and the rows added
            ' so far are returned.
            MessageBox.Show("getExcessPaidEarlierAdjusts4A " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ls.ToArray()
        End Try


    End Function
#End Region
#End Region

End Class
