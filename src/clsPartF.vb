' Turns the part F figures held on this class into arrays of period entries built from V5
' XML-serializable types. Four functions do the same job for four groups of fields (F5, F6, F7 and
' F8). Each one reads the shared m_ReturnUnitPeriod field when it is called to choose a layout. A
' monthly return gets six period entries plus a total, and any other period gets two period
' entries plus a total. Each entry sets exactly one of Duration or Description and turns on only
' the matching Specified flag, so XmlSerializer writes only that one. Exceptions raised while
' building are caught, shown in a message box, and whatever entries were already built are
' returned.
Imports System.IO
Imports System.Xml.Serialization

Partial Public Class clsPartF
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "V5"
#Region "part F"
    ''' <summary>
    ''' Builds the entries from F5_First to F5_Sixth and F5_Total. For a monthly return the result
    ''' has seven elements in the order AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar, Total.
    ''' Otherwise it has three: AprOct, JulJan, Total. Array order follows the Add calls, so
    ''' reordering the blocks reorders the output.
    ''' </summary>
    Public Function V5_getExcessPaidEarlierAdjusts4A() As V5.T_GENERAL_DATA_ONE()
        Dim lst As List(Of V5.T_GENERAL_DATA_ONE) = New List(Of V5.T_GENERAL_DATA_ONE)()
        Try
            Dim obj As V5.T_GENERAL_DATA_ONE = Nothing
            ' Only the Monthly value takes this branch, and every other enReturnUnitPeriod value
            ' falls to the Else branch and gets the short layout. The field is read at call time,
            ' so the result depends on its value at that moment.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    ' XmlSerializer writes Duration only while DurationSpecified is True. Leaving
                    ' it False would drop the period from the output even though Duration is set.
                    .DurationSpecified = True

                    ' Period entries carry no Description, and False keeps that element out of the
                    ' serialized output.
                    .DescriptionSpecified = False

                    ' "F0" gives a fixed-point string with no decimal digits, so a fractional
                    ' value such as 1234.4 is written as "1234".
                    .Value = F5_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F5_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F5_Third.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F5_Fourth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F5_Fifth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F5_Sixth.ToString("F0")
                End With
                lst.Add(obj)

                ' The total entry reverses the flags of the period entries. Duration is switched
                ' off and Description is set to Total, so a reader tells it apart by Description
                ' alone.
                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' F5_Total is copied as stored, and nothing here adds up F5_First to F5_Sixth.
                    ' Whatever total the field holds is what gets written.
                    .Value = F5_Total.ToString("F0")
                End With
                lst.Add(obj)
            Else
                ' Non-monthly layout with only two periods. F5_First fills AprOct and F5_Second
                ' fills JulJan, so F5_Third to F5_Sixth are not read in this branch.
                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F5_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    ' JulJan is the second element here but the fourth in the monthly layout. Its
                    ' source field also differs: F5_Second here, F5_Fourth there.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F5_Second.ToString("F0")
                End With
                lst.Add(obj)

                ' Same total entry as the monthly branch, so both layouts end with a Total element
                ' taken from F5_Total.
                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = F5_Total.ToString("F0")
                End With
                lst.Add(obj)
            End If
            ' Copies the list into an array. With no error, a monthly return yields Length 7 and
            ' any other period yields Length 3.
            Return lst.ToArray()
        Catch myEx As Exception
            ' Any exception from reading the F5 fields or building entries lands here. With a
            ' debugger attached, the box shows the message and stack trace with an Error icon.
            ' Otherwise it shows only the method label and message with an Information icon. The
            ' button pressed is not read, so OK and Cancel behave the same.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getExcessPaidEarlierAdjusts4A ", myEx.Message, myEx.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getExcessPaidEarlierAdjusts4A " & myEx.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the entries added before the failure instead of rethrowing. The caller may
            ' therefore get a shorter array, even an empty one, so positions cannot be assumed
            ' from the period setting alone.
            Return lst.ToArray()
        End Try
    End Function
    ''' <summary>
    ''' Same shape as V5_getExcessPaidEarlierAdjusts4A but reads F6_First to F6_Sixth and F6_Total.
    ''' A layout change made in one builder is not picked up by the other.
    ''' </summary>
    Public Function V5_getExcessPaidEarlierAdjusts4C() As V5.T_GENERAL_DATA_ONE()
        Dim lst As List(Of V5.T_GENERAL_DATA_ONE) = New List(Of V5.T_GENERAL_DATA_ONE)()
        Try
            Dim obj As V5.T_GENERAL_DATA_ONE = Nothing
            ' Same split on m_ReturnUnitPeriod: seven entries for Monthly, three for any other
            ' value.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    ' F6 values are formatted with "F0" the same way, so a zero is written as "0"
                    ' rather than left empty.
                    .Value = F6_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F6_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F6_Third.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F6_Fourth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F6_Fifth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F6_Sixth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = F6_Total.ToString("F0")
                End With
                lst.Add(obj)
            Else
                ' The short layout maps F6_First to AprOct and F6_Second to JulJan. F6_Third
                ' onward are not used in this branch.
                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F6_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F6_Second.ToString("F0")
                End With
                lst.Add(obj)


                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' Both branches take the total straight from F6_Total without recomputing it.
                    .Value = F6_Total.ToString("F0")
                End With
                lst.Add(obj)
            End If
            Return lst.ToArray()
        Catch myEx As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getExcessPaidEarlierAdjusts4C ", myEx.Message, myEx.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getExcessPaidEarlierAdjusts4C " & myEx.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On error the partial list is returned, as in the 4A builder. The message text names
            ' this method, so the box shows which builder failed.
            Return lst.ToArray()
        End Try
    End Function
    ''' <summary>
    ''' Third builder with the same layout, fed by F7_First to F7_Sixth and F7_Total.
    ''' </summary>
    Public Function V5_getBookGovtDeptAdjs() As V5.T_GENERAL_DATA_ONE()
        Dim lst As List(Of V5.T_GENERAL_DATA_ONE) = New List(Of V5.T_GENERAL_DATA_ONE)()
        Try
            Dim obj As V5.T_GENERAL_DATA_ONE = Nothing
            ' Monthly maps F7_First through F7_Sixth onto AprOct, MayNov, JunDec, JulJan, AugFeb
            ' and SepMar, in that order, then appends the total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F7_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F7_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F7_Third.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F7_Fourth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F7_Fifth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F7_Sixth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = F7_Total.ToString("F0")
                End With
                lst.Add(obj)
            Else
                ' Other periods use only F7_First for AprOct and F7_Second for JulJan, followed by
                ' the total.
                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F7_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F7_Second.ToString("F0")
                End With
                lst.Add(obj)


                obj = New V5.T_GENERAL_DATA_ONE()
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' The total comes straight from F7_Total in both branches.
                    .Value = F7_Total.ToString("F0")
                End With
                lst.Add(obj)
            End If
            Return lst.ToArray()
        Catch myEx As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getBookGovtDeptAdjs ", myEx.Message, myEx.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getBookGovtDeptAdjs " & myEx.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Can return fewer than the expected seven or three entries when an exception cut the
            ' build short.
            Return lst.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Unlike the other three builders, this one returns V5.T_GENERAL_DATA_THREE. That type has its
    ''' own Duration and Description enums, so its values must come from
    ''' T_GENERAL_DATA_THREEDuration and T_GENERAL_DATA_THREEDescription. The layout and the use of
    ''' the F8 fields follow the same pattern.
    ''' </summary>
    Public Function V5_getTotalTaxPaids() As V5.T_GENERAL_DATA_THREE()
        Dim lst As List(Of V5.T_GENERAL_DATA_THREE) = New List(Of V5.T_GENERAL_DATA_THREE)()
        Try
            Dim obj As V5.T_GENERAL_DATA_THREE = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj = New V5.T_GENERAL_DATA_THREE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    ' As with the ONE type, the Specified pair decides which of Duration or
                    ' Description XmlSerializer emits for this entry.
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    ' F8_First goes through "F0", so any fractional part is not kept in the
                    ' written text.
                    .Value = F8_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F8_Second.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F8_Third.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F8_Fourth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F8_Fifth.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F8_Sixth.ToString("F0")
                End With
                lst.Add(obj)

                ' Total entry for the F8 group, with Duration switched off. F8_Total is used as
                ' stored, not summed from F8_First to F8_Sixth.
                obj = New V5.T_GENERAL_DATA_THREE()
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True

                    .Value = F8_Total.ToString("F0")
                End With
                lst.Add(obj)
            Else
                ' Short layout: F8_First goes to AprOct and F8_Second to JulJan, so F8_Third to
                ' F8_Sixth are ignored here.
                obj = New V5.T_GENERAL_DATA_THREE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F8_First.ToString("F0")
                End With
                lst.Add(obj)

                obj = New V5.T_GENERAL_DATA_THREE()
                With obj
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True

                    .DescriptionSpecified = False

                    .Value = F8_Second.ToString("F0")
                End With
                lst.Add(obj)


                obj = New V5.T_GENERAL_DATA_THREE()
                With obj
                    .DurationSpecified = False

                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True

                    .Value = F8_Total.ToString("F0")
                End With
                lst.Add(obj)
            End If
            ' With no error, a monthly return yields seven THREE entries and any other period
            ' yields three.
            Return lst.ToArray()
        Catch myEx As Exception
            ' Same error handling as the other builders, labelled with this method's name so the
            ' box shows the source.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTotalTaxPaids ", myEx.Message, myEx.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTotalTaxPaids " & myEx.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns what was built before the failure, possibly an empty array, rather than
            ' propagating the exception.
            Return lst.ToArray()
        End Try
    End Function

#End Region

#End Region

End Class
