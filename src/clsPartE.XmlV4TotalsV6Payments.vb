' Turns amount fields held on this class into arrays of period-tagged entries, one array per row
' of amounts. The V4 methods read the E6_, E7_ and E8_ fields, and the V6 methods read the E1_ and
' E2_ fields. Every method reads m_ReturnUnitPeriod to choose its layout: six period entries plus
' a total when it is Monthly, and two period entries plus a total otherwise. Amounts are written
' as whole-number strings, and each total comes from the matching _Total field rather than being
' summed here. The methods share only those fields, so they can be called in any order, and each
' call builds a new array.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Partial Public Class clsPartE
    Implements INotifyPropertyChanged

#Region "A - Table 4A"

#Region "V4 XMLDataGen"

    ''' <summary>
    ''' Generates a list of the E6 amounts for each period
    ''' and the total amount.
    ''' </summary>
    Public Function V4_getExcessPaidEarlierAdjusts4C() As V4.T_GENERAL_DATA_ONE()
        ' Entries are appended in a fixed order, periods first and the total last, and the array
        ' keeps that order. The same list also feeds the result in the Catch, so a failure yields
        ' only the entries added before it.
        Dim lst As New List(Of V4.T_GENERAL_DATA_ONE)
        ' Assigned on both the success path and the error path, so it always holds an array, never
        ' Nothing, by the time it is returned.
        Dim retLst As V4.T_GENERAL_DATA_ONE()
        ' Reused for every entry. Each New With block creates a separate object before it is
        ' added, so overwriting this variable leaves the entries already in the list untouched.
        Dim obj4C As V4.T_GENERAL_DATA_ONE = Nothing
        Try

            ' Only the exact value Monthly takes the six-period layout. Any other value of
            ' m_ReturnUnitPeriod falls to the two-period layout below.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Period entries set Duration with DurationSpecified True and leave Description
                ' off with DescriptionSpecified False. Under the XmlSerializer Specified-flag
                ' pattern, this emits a Duration and no Description. F0 gives fixed-point text
                ' with no decimals, so a fractional amount such as 1234.56 is written as 1235.
                obj4C = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E6_First.ToString("F0")
                    }

                lst.Add(obj4C)

                ' The monthly entries pair fields with durations in sequence: First with AprOct,
                ' Second with MayNov, Third with JunDec, Fourth with JulJan, Fifth with AugFeb and
                ' Sixth with SepMar. A monthly result therefore has seven entries when no error
                ' occurs.
                obj4C = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E6_Second.ToString("F0")
                    }

                lst.Add(obj4C)

                obj4C = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E6_Third.ToString("F0")
                    }

                lst.Add(obj4C)

                obj4C = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E6_Fourth.ToString("F0")
                    }

                lst.Add(obj4C)

                obj4C = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E6_Fifth.ToString("F0")
                    }

                lst.Add(obj4C)

                obj4C = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E6_Sixth.ToString("F0")
                    }

                lst.Add(obj4C)

                ' The total entry reverses the flags: it has no Duration and its Description is
                ' Total. Its value is E6_Total as stored, not a sum of the entries above, so if
                ' E6_Total is 900 while the periods add up to 850, 900 is still written.
                obj4C = New V4.T_GENERAL_DATA_ONE With {
                        .DurationSpecified = False,
                        .Description = V4.T_GENERAL_DATA_ONEDescription.Total,
                        .DescriptionSpecified = True,
                        .Value = E6_Total.ToString("F0")
                    }

                lst.Add(obj4C)
            Else
                ' This layout uses only two period fields, and E6_First goes out as AprOct.
                obj4C = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E6_First.ToString("F0")
                    }

                lst.Add(obj4C)

                ' Here E6_Second, not E6_Fourth, is placed under JulJan, so the field that feeds
                ' MayNov in the monthly layout feeds JulJan here. The result has three entries
                ' when no error occurs.
                obj4C = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E6_Second.ToString("F0")
                    }

                lst.Add(obj4C)

                obj4C = New V4.T_GENERAL_DATA_ONE With {
                        .DurationSpecified = False,
                        .Description = V4.T_GENERAL_DATA_ONEDescription.Total,
                        .DescriptionSpecified = True,
                        .Value = E6_Total.ToString("F0")
                    }

                lst.Add(obj4C)
            End If
            ' ToArray copies the list into a new array, so the caller gets its own array.
            retLst = lst.ToArray
        Catch ex As Exception
            ' On any exception the user sees a message box, and the method still returns normally
            ' with the entries built so far. For example, a failure while reading E6_Third in the
            ' monthly layout returns only the AprOct and MayNov entries and no total, so callers
            ' cannot rely on a fixed entry count.
            MessageBox.Show("getExcessPaidEarlierAdjusts4A " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            retLst = lst.ToArray
        End Try

        Return retLst
    End Function

    ''' <summary>
    ''' Builds the E7_ entries with the same layout as the method above: seven entries for Monthly
    ''' and three otherwise, each formatted with F0, with the total taken from E7_Total.
    ''' </summary>
    Public Function V4_getBookGovtDeptAdjs() As V4.T_GENERAL_DATA_ONE()

        Dim lst As New List(Of V4.T_GENERAL_DATA_ONE)
        Dim retLst As V4.T_GENERAL_DATA_ONE()
        Dim obj As V4.T_GENERAL_DATA_ONE = Nothing
        Try

            ' Same branch test as the other builders. The monthly branch writes E7_First through
            ' E7_Sixth against AprOct through SepMar.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E7_First.ToString("F0")
                    }

                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E7_Second.ToString("F0")
                    }

                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E7_Third.ToString("F0")
                    }

                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E7_Fourth.ToString("F0")
                    }

                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E7_Fifth.ToString("F0")
                    }

                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E7_Sixth.ToString("F0")
                    }

                lst.Add(obj)

                ' The total entry carries Description Total and no Duration, and E7_Total is
                ' written as is.
                obj = New V4.T_GENERAL_DATA_ONE With {
                        .DurationSpecified = False,
                        .Description = V4.T_GENERAL_DATA_ONEDescription.Total,
                        .DescriptionSpecified = True,
                        .Value = E7_Total.ToString("F0")
                    }

                lst.Add(obj)
            Else
                obj = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E7_First.ToString("F0")
                    }

                lst.Add(obj)

                ' The two-period layout puts E7_Second under JulJan, the same pairing every
                ' builder here uses.
                obj = New V4.T_GENERAL_DATA_ONE With {
                        .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E7_Second.ToString("F0")
                    }

                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_ONE With {
                        .DurationSpecified = False,
                        .Description = V4.T_GENERAL_DATA_ONEDescription.Total,
                        .DescriptionSpecified = True,
                        .Value = E7_Total.ToString("F0")
                    }

                lst.Add(obj)
            End If
            retLst = lst.ToArray
        Catch ex As Exception
            ' Errors are reported as in the method above: a message box, then whatever entries
            ' were already added are returned.
            MessageBox.Show("getBookGovtDeptAdjs " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            retLst = lst.ToArray
        End Try
        Return retLst
    End Function

    ''' <summary>
    ''' Follows the same layout for the E8_ fields but builds T_GENERAL_DATA_THREE entries, whose
    ''' Duration and Description values come from that type's own enums.
    ''' </summary>
    Public Function V4_getTotalTaxPaids() As V4.T_GENERAL_DATA_THREE()

        Dim lst As New List(Of V4.T_GENERAL_DATA_THREE)
        Dim retLst As V4.T_GENERAL_DATA_THREE()
        Dim obj As V4.T_GENERAL_DATA_THREE = Nothing
        Try

            ' Monthly gives six E8_ period entries and a total, and any other period value gives
            ' two and a total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V4.T_GENERAL_DATA_THREE With {
                        .Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E8_First.ToString("F0")
                    }

                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE With {
                        .Duration = V4.T_GENERAL_DATA_THREEDuration.MayNov,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E8_Second.ToString("F0")
                    }

                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE With {
                        .Duration = V4.T_GENERAL_DATA_THREEDuration.JunDec,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E8_Third.ToString("F0")
                    }

                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE With {
                        .Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E8_Fourth.ToString("F0")
                    }

                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE With {
                        .Duration = V4.T_GENERAL_DATA_THREEDuration.AugFeb,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E8_Fifth.ToString("F0")
                    }

                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE With {
                        .Duration = V4.T_GENERAL_DATA_THREEDuration.SepMar,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E8_Sixth.ToString("F0")
                    }

                lst.Add(obj)

                ' In the total row, DurationSpecified False keeps the Duration out, and the value
                ' is E8_Total unchanged.
                obj = New V4.T_GENERAL_DATA_THREE With {
                        .DurationSpecified = False,
                        .Description = V4.T_GENERAL_DATA_THREEDescription.Total,
                        .DescriptionSpecified = True,
                        .Value = E8_Total.ToString("F0")
                    }

                lst.Add(obj)
            Else
                obj = New V4.T_GENERAL_DATA_THREE With {
                        .Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E8_First.ToString("F0")
                    }

                lst.Add(obj)

                ' E8_Second is written as the JulJan entry in this two-period layout.
                obj = New V4.T_GENERAL_DATA_THREE With {
                        .Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                        .Value = E8_Second.ToString("F0")
                    }

                lst.Add(obj)

                obj = New V4.T_GENERAL_DATA_THREE With {
                        .DurationSpecified = False,
                        .Description = V4.T_GENERAL_DATA_THREEDescription.Total,
                        .DescriptionSpecified = True,
                        .Value = E8_Total.ToString("F0")
                    }

                lst.Add(obj)
            End If
            retLst = lst.ToArray
        Catch ex As Exception
            ' The message box blocks until it is dismissed. The method then returns the entries
            ' gathered so far instead of rethrowing.
            MessageBox.Show("getTotalTaxPaids " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            retLst = lst.ToArray
        End Try
        Return retLst
    End Function

#End Region

#End Region

#Region "V6 Serialized Output Generator"

    ''' <summary>
    ''' Friend, so only code in the same assembly can call it. Builds V6 entries from the E1_ fields
    ''' using the same seven-or-three layout as the V4 builders.
    ''' </summary>
    Friend Function V6_getEduCessPaidInCash() As EvsaTia.V6.T_GENERAL_DATA_ONE()

        Dim lst As New List(Of V6.T_GENERAL_DATA_ONE)
        Dim retLst As V6.T_GENERAL_DATA_ONE()
        Dim obj6 As V6.T_GENERAL_DATA_ONE = Nothing
        Try
            ' The Monthly test decides between six E1_ period entries and two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' The first period entry puts E1_First under AprOct, and F0 writes a value such as
                ' 75.2 as 75.
                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E1_First.ToString("F0")
                        }

                lst.Add(obj6)

                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E1_Second.ToString("F0")
                        }

                lst.Add(obj6)

                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E1_Third.ToString("F0")
                        }

                lst.Add(obj6)

                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E1_Fourth.ToString("F0")
                        }

                lst.Add(obj6)

                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E1_Fifth.ToString("F0")
                        }

                lst.Add(obj6)

                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E1_Sixth.ToString("F0")
                        }

                lst.Add(obj6)

                ' The closing entry is the total from E1_Total, marked by Description rather than
                ' Duration.
                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .DurationSpecified = False,
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total,
                            .DescriptionSpecified = True,
                            .Value = E1_Total.ToString("F0")
                        }

                lst.Add(obj6)
            Else
                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E1_First.ToString("F0")
                        }

                lst.Add(obj6)

                ' E1_Second fills the JulJan slot when the return is not monthly.
                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E1_Second.ToString("F0")
                        }

                lst.Add(obj6)

                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .DurationSpecified = False,
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total,
                            .DescriptionSpecified = True,
                            .Value = E1_Total.ToString("F0")
                        }

                lst.Add(obj6)
            End If

            ' On success the list is copied out here. The Catch repeats this copy, so the entries
            ' built before a failure are still returned.
            retLst = lst.ToArray
        Catch ex As Exception
            ' The error dialog depends on whether a debugger is attached. With one, the text adds
            ' the stack trace and the dialog shows an error icon; without one, only the message is
            ' shown.
            If Debugger.IsAttached Then
                ' In the format string, {0} is Environment.NewLine, placed between the parts; {1}
                ' is the method label, {2} the message and {3} the stack. The dialog offers OK and
                ' Cancel, but the button pressed is not read, so both lead to the same return.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessPaidInCash ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessPaidInCash " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' Both dialog paths end here, returning the entries built before the exception.
            retLst = lst.ToArray
        End Try
        Return retLst
    End Function

    ''' <summary>
    ''' Same construction as the E1_ builder above but reading the E2_ fields. It is also Friend and
    ''' reports errors under its own method label.
    ''' </summary>
    Friend Function V6_getEduCessPaidByCenvatCredit() As EvsaTia.V6.T_GENERAL_DATA_ONE()

        Dim lst As New List(Of V6.T_GENERAL_DATA_ONE)
        Dim retLst As V6.T_GENERAL_DATA_ONE()
        Dim obj6 As V6.T_GENERAL_DATA_ONE = Nothing
        Try
            ' Monthly yields E2_First to E2_Sixth plus E2_Total. Other periods yield E2_First,
            ' E2_Second and E2_Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E2_First.ToString("F0")
                        }

                lst.Add(obj6)

                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E2_Second.ToString("F0")
                        }

                lst.Add(obj6)

                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E2_Third.ToString("F0")
                        }

                lst.Add(obj6)

                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E2_Fourth.ToString("F0")
                        }

                lst.Add(obj6)

                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E2_Fifth.ToString("F0")
                        }

                lst.Add(obj6)

                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E2_Sixth.ToString("F0")
                        }

                lst.Add(obj6)

                ' E2_Total is written as stored, not recomputed from the period entries.
                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .DurationSpecified = False,
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total,
                            .DescriptionSpecified = True,
                            .Value = E2_Total.ToString("F0")
                        }

                lst.Add(obj6)
            Else
                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E2_First.ToString("F0")
                        }

                lst.Add(obj6)

                ' As in every builder here, the second field becomes the JulJan entry in the
                ' two-period layout.
                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = E2_Second.ToString("F0")
                        }

                lst.Add(obj6)

                obj6 = New V6.T_GENERAL_DATA_ONE With {
                            .DurationSpecified = False,
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total,
                            .DescriptionSpecified = True,
                            .Value = E2_Total.ToString("F0")
                        }

                lst.Add(obj6)
            End If

            retLst = lst.ToArray
        Catch ex As Exception
            ' The debugger check works as in the E1_ builder: stack trace and OK/Cancel when a
            ' debugger is attached, a short message otherwise. The returned array does not depend
            ' on which button is pressed.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessPaidByCenvatCredit ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessPaidByCenvatCredit " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' Returns the entries built before the failure. The array is empty if the first amount
            ' could not be read.
            retLst = lst.ToArray
        End Try
        Return retLst
    End Function

#End Region

End Class
