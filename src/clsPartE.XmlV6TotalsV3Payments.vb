' Builds the period-by-period value arrays for two generated XML schema families, V6 and ST3V3,
' from this class's numbered per-period amount properties. Every method follows the same path. It
' starts a list, reads m_ReturnUnitPeriod to choose between a monthly layout and a shorter layout,
' and appends one entry per period plus a final Total entry. It then returns the list as an array.
' Each amount is turned into text with the "F0" format, which uses the current culture and shows
' no decimal places. Any exception is shown in a message box, and the method returns whatever
' entries it had built.
Option Strict Off
Option Explicit On

Imports System.Linq
Imports T = EvsaTia.V6.T_GENERAL_DATA_ONE
Imports V6 = EvsaTia.V6
Imports ST3Ver3 = EvsaTia.ST3V3
Partial Public Class clsPartE
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Returns the E7 amounts as V6 entries. In the monthly layout there are seven: AprOct through
    ''' SepMar from E7_First through E7_Sixth, then the Total. In any other layout there are three:
    ''' AprOct from E7_First, JulJan from E7_Second, then the Total. The order of the array follows
    ''' the order of the Add calls, so reordering them changes the order of the output.
    ''' </summary>
    Friend Function V6_getBookGovtDeptAdjs() As V6.T_GENERAL_DATA_ONE()
        ' The list is created outside the Try block so the Catch path can still return the entries
        ' added before a failure.
        Dim result As New List(Of V6.T_GENERAL_DATA_ONE)
        Try

            Dim readingOne As V6.T_GENERAL_DATA_ONE = Nothing
            ' Only the Monthly value takes this branch. Every other period value falls into the
            ' Else branch. For example, a monthly return produces 7 elements and any other
            ' produces 3.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' A new object is created for each period. Reusing one instance would leave every
                ' list slot pointing at the same entry, and all of them would show the last
                ' period's data.
                readingOne = New V6.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    ' Under the XmlSerializer "Specified" convention, these two flags write the
                    ' Duration value and leave out Description. Period entries carry only a period
                    ' tag.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" gives whole-number text. For example, a fractional amount such as
                    ' 1234.7 would be written as "1235", while an integral amount is written
                    ' unchanged.
                    .Value = Me.E7_First.ToString("F0")
                End With
                result.Add(readingOne)

                ' The remaining five monthly slots repeat the same pattern. Each one maps the next
                ' ordinal property to the next period, MayNov through SepMar.
                readingOne = New V6.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E7_Second.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New V6.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E7_Third.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New V6.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E7_Fourth.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New V6.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E7_Fifth.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New V6.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E7_Sixth.ToString("F0")
                End With
                result.Add(readingOne)

                ' The Total entry reverses the flags. Duration is marked as not specified, so its
                ' default value is never written, and Description carries the Total tag instead.
                readingOne = New V6.T_GENERAL_DATA_ONE
                With readingOne
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is read directly from E7_Total and is not computed from the
                    ' entries above. It matches their sum only if the property keeps it in step.
                    .Value = Me.E7_Total.ToString("F0")
                End With
                result.Add(readingOne)
            Else
                readingOne = New V6.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E7_First.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New V6.T_GENERAL_DATA_ONE
                With readingOne
                    ' Going straight from AprOct to JulJan means this layout has two half-period
                    ' slots. MayNov, JunDec, AugFeb and SepMar are not emitted here at all.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E7_Second.ToString("F0")
                End With
                result.Add(readingOne)

                ' The Total entry is the same as in the monthly branch. It is always the last
                ' element whichever layout is chosen.
                readingOne = New V6.T_GENERAL_DATA_ONE
                With readingOne
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.E7_Total.ToString("F0")
                End With
                result.Add(readingOne)
            End If

            ' This is the normal exit. The Return after End Try is reached only after the Catch
            ' block has run.
            Return result.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message includes the exception text and the stack
            ' trace. The format arguments are {0} a newline, {1} the method label, {2} the message
            ' and {3} the stack. The OKCancel result is not read, so either button just closes the
            ' box.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getBookGovtDeptAdjs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the label and the message are shown. The exception is
                ' not rethrown, so the caller never learns that the call failed.
                MessageBox.Show("V6.getBookGovtDeptAdjs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' After a failure this returns the entries appended so far. The result may be an empty
        ' array, but it is never Nothing.
        Return result.ToArray
    End Function

    ''' <summary>
    ''' Builds the E8 amounts as V6 "THREE"-type entries, using exactly the same layout as the E7
    ''' method. Monthly gives six periods plus the Total; any other mode gives AprOct and JulJan
    ''' plus the Total. A change to the period layout in one method must be repeated in the other if
    ''' the two arrays are meant to line up.
    ''' </summary>
    Friend Function V6_getTotalTaxPaids() As V6.T_GENERAL_DATA_THREE()
        Dim result As New List(Of V6.T_GENERAL_DATA_THREE)
        Try

            Dim readingOne As V6.T_GENERAL_DATA_THREE = Nothing
            ' The same Monthly test is used here, so both V6 arrays read m_ReturnUnitPeriod at the
            ' time of each call. Changing the mode between the two calls would give arrays of
            ' different lengths, 7 versus 3.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                readingOne = New V6.T_GENERAL_DATA_THREE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' E8_First through E8_Sixth map to AprOct through SepMar in order, matching
                    ' the E7 mapping one to one.
                    .Value = Me.E8_First.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New V6.T_GENERAL_DATA_THREE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E8_Second.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New V6.T_GENERAL_DATA_THREE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E8_Third.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New V6.T_GENERAL_DATA_THREE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E8_Fourth.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New V6.T_GENERAL_DATA_THREE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E8_Fifth.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New V6.T_GENERAL_DATA_THREE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E8_Sixth.ToString("F0")
                End With
                result.Add(readingOne)

                ' As before, the Total entry writes only Description and takes its value from
                ' E8_Total as stored.
                readingOne = New V6.T_GENERAL_DATA_THREE
                With readingOne
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.E8_Total.ToString("F0")
                End With
                result.Add(readingOne)
            Else
                readingOne = New V6.T_GENERAL_DATA_THREE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E8_First.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New V6.T_GENERAL_DATA_THREE
                With readingOne
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E8_Second.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New V6.T_GENERAL_DATA_THREE
                With readingOne
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.E8_Total.ToString("F0")
                End With
                result.Add(readingOne)
            End If

            ' Normal exit. The Return after End Try runs only after the Catch block.
            Return result.ToArray
        Catch ex As Exception
            ' Same two-way error report as the E7 method. It is detailed with the stack when a
            ' debugger is attached, and brief otherwise.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTotalTaxPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTotalTaxPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Returns the partial list after a caught exception.
        Return result.ToArray
    End Function

    ''' <summary>
    ''' Returns the E1 amounts as ST3V3 entries. This schema family covers only the later half of
    ''' the periods. Monthly gives JulJan, AugFeb and SepMar from E1_Fourth through E1_Sixth plus
    ''' the Total, 4 elements. Any other mode gives JulJan from E1_Second plus the Total, 2
    ''' elements.
    ''' </summary>
    Public Function getEduCessPaidInCash_Ver3() As ST3Ver3.T_GENERAL_DATA_ONE()
        ' The list is created before the Try block so the fallback Return can hand back the
        ' entries added before a failure.
        Dim result As New List(Of ST3Ver3.T_GENERAL_DATA_ONE)
        Try


            Dim readingOne As ST3Ver3.T_GENERAL_DATA_ONE = Nothing
            ' Monthly skips E1_First through E1_Third entirely, so those amounts appear in no
            ' entry this method builds.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The monthly JulJan slot reads E1_Fourth, because it is the fourth period
                    ' slot in the six-slot monthly scheme used by the V6 methods.
                    .Value = Me.E1_Fourth.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E1_Fifth.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E1_Sixth.ToString("F0")
                End With
                result.Add(readingOne)

                ' The Total entry writes only Description. Its value comes from E1_Total as
                ' stored, not from the three entries above. Those entries cover only part of the
                ' monthly periods, so the total need not equal their sum.
                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .DurationSpecified = False
                    .Description = ST3Ver3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.E1_Total.ToString("F0")
                End With
                result.Add(readingOne)
            Else
                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E1_Second.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .DurationSpecified = False
                    .Description = ST3Ver3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.E1_Total.ToString("F0")
                End With
                result.Add(readingOne)
            End If

            ' Normal exit. The Return after End Try is reached only through the Catch block.
            Return result.ToArray
        Catch ex As Exception
            ' This family reports every failure with one short message, whether or not a debugger
            ' is attached. The exception is swallowed and the partial list is returned.
            MessageBox.Show("getEduCessPaidInCash_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return result.ToArray
    End Function

    ''' <summary>
    ''' Same ST3V3 layout as the E1 method, driven by the E2 properties. Monthly gives E2_Fourth
    ''' through E2_Sixth in the JulJan, AugFeb and SepMar slots plus E2_Total. Any other mode gives
    ''' E2_Second as JulJan plus E2_Total.
    ''' </summary>
    Public Function getEduCessPaidByCenvatCredit_Ver3() As ST3Ver3.T_GENERAL_DATA_ONE()
        Dim result As New List(Of ST3Ver3.T_GENERAL_DATA_ONE)
        Try


            Dim readingOne As ST3Ver3.T_GENERAL_DATA_ONE = Nothing
            ' The mode is read at call time. An element count of 4 means monthly and 2 means the
            ' other layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E2_Fourth.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E2_Fifth.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E2_Sixth.ToString("F0")
                End With
                result.Add(readingOne)

                ' The Total entry leaves Duration unspecified and writes E2_Total under the Total
                ' description.
                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .DurationSpecified = False
                    .Description = ST3Ver3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.E2_Total.ToString("F0")
                End With
                result.Add(readingOne)
            Else
                ' Non-monthly mode emits only the JulJan slot from E2_Second before the Total.
                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E2_Second.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .DurationSpecified = False
                    .Description = ST3Ver3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.E2_Total.ToString("F0")
                End With
                result.Add(readingOne)
            End If

            Return result.ToArray
        Catch ex As Exception
            ' Shows a short message and swallows the exception. The Return that follows hands back
            ' the entries built so far.
            MessageBox.Show("getEduCessPaidByCenvatCredit_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return result.ToArray
    End Function

    ''' <summary>
    ''' Same ST3V3 layout again, fed from the E3 properties. Monthly gives E3_Fourth, E3_Fifth and
    ''' E3_Sixth plus E3_Total. Any other mode gives E3_Second plus E3_Total.
    ''' </summary>
    Public Function getTaxRuleSixOneAs_Ver3() As ST3Ver3.T_GENERAL_DATA_ONE()
        Dim result As New List(Of ST3Ver3.T_GENERAL_DATA_ONE)
        Try


            Dim readingOne As ST3Ver3.T_GENERAL_DATA_ONE = Nothing
            ' The period mapping must stay the same as in the E1 and E2 methods if consumers
            ' expect matching positions across these arrays.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E3_Fourth.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E3_Fifth.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E3_Sixth.ToString("F0")
                End With
                result.Add(readingOne)

                ' The Total comes from E3_Total unchanged. It is not recomputed here.
                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .DurationSpecified = False
                    .Description = ST3Ver3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.E3_Total.ToString("F0")
                End With
                result.Add(readingOne)
            Else
                ' In the non-monthly layout, E3_Second sits in the JulJan slot.
                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E3_Second.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .DurationSpecified = False
                    .Description = ST3Ver3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.E3_Total.ToString("F0")
                End With
                result.Add(readingOne)
            End If

            Return result.ToArray
        Catch ex As Exception
            ' After the error message, control falls through to the fallback Return, which yields
            ' the partial array.
            MessageBox.Show("getTaxRuleSixOneAs_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return result.ToArray
    End Function

    ''' <summary>
    ''' Last of the ST3V3 builders, using the E4 properties with the same mapping. Monthly gives
    ''' E4_Fourth through E4_Sixth as JulJan, AugFeb and SepMar, then E4_Total. Otherwise it gives
    ''' E4_Second as JulJan, then E4_Total.
    ''' </summary>
    Public Function getExcessPaidEarlierAdjusts6_3_Ver3() As ST3Ver3.T_GENERAL_DATA_ONE()
        Dim result As New List(Of ST3Ver3.T_GENERAL_DATA_ONE)
        Try


            Dim readingOne As ST3Ver3.T_GENERAL_DATA_ONE = Nothing
            ' Monthly yields 4 elements and any other mode yields 2. Consumers that index into the
            ' result should check its length instead of assuming one layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E4_Fourth.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E4_Fifth.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E4_Sixth.ToString("F0")
                End With
                result.Add(readingOne)

                ' The Total entry is always appended last and carries E4_Total under the Total
                ' description, with no period tag.
                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .DurationSpecified = False
                    .Description = ST3Ver3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.E4_Total.ToString("F0")
                End With
                result.Add(readingOne)
            Else
                ' E4_Second fills JulJan here, consistent with the other non-monthly branches in
                ' this class.
                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .Duration = ST3Ver3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.E4_Second.ToString("F0")
                End With
                result.Add(readingOne)

                readingOne = New ST3Ver3.T_GENERAL_DATA_ONE
                With readingOne
                    .DurationSpecified = False
                    .Description = ST3Ver3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.E4_Total.ToString("F0")
                End With
                result.Add(readingOne)
            End If

            Return result.ToArray
        Catch ex As Exception
            ' Shows the short message and swallows the exception. The fallback Return hands back
            ' whatever was built before the failure.
            MessageBox.Show("getExcessPaidEarlierAdjusts6_3_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return result.ToArray
    End Function

End Class
