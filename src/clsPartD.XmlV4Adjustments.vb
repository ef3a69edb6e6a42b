' Builds the period-by-period rows of five figures as arrays of V4.T_GENERAL_DATA_ONE, each row
' pairing either a Duration or a Description with a whole-number string. Each public function
' reads one series of properties, D2_ through D6_, and branches on the shared m_ReturnUnitPeriod
' field. Monthly yields six period rows plus a total, and any other value yields two period rows
' plus a total. The functions only read class members and keep no state of their own, so they can
' be called in any order and more than once. An exception inside a function is shown in a message
' box, and the rows built up to that point are returned instead.
Imports System
Imports System.Collections.Generic
Imports System.Xml.Schema
Imports System.ComponentModel
Imports EvsaTia.V4

Partial Public Class clsPartD
    Implements INotifyPropertyChanged


    ''' <summary>
    ''' Returns the D2_ series as rows. For Monthly the array holds seven entries in the order
    ''' AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar, Total, taken from D2_First through D2_Sixth
    ''' and D2_Total. Otherwise it holds three: AprOct from D2_First, JulJan from D2_Second and
    ''' Total from D2_Total. The total is copied from D2_Total as it stands and is not summed here.
    ''' </summary>
    Public Function V4_getServiceTaxPaidByCenvatCredit() As V4.T_GENERAL_DATA_ONE()
        ' Rows collect here in output order. The list is declared outside the Try so the Catch
        ' block can still return what was added before a failure.
        Dim itemsList = New List(Of V4.T_GENERAL_DATA_ONE)
        Try
            ' One variable is reused for every row, but each row gets a fresh New instance before
            ' it is filled, so rows already added are not changed by later assignments.
            Dim t As V4.T_GENERAL_DATA_ONE = Nothing

            ' Only the exact value Monthly takes the seven-row branch; every other value of
            ' m_ReturnUnitPeriod falls through to the three-row Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    ' The Specified flags follow the XmlSerializer convention. With
                    ' DurationSpecified True the Duration is written, and with
                    ' DescriptionSpecified False the Description is left out, so a period row
                    ' carries a duration but no label.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Format F0 writes a fixed-point number with no decimals and no group
                    ' separators. A fractional amount such as 1234.6 is rounded and written as
                    ' "1235", and zero is written as "0".
                    .Value = D2_First.ToString("F0")
                End With
                ' The order of the Add calls is the order of the returned array, so anything that
                ' matches rows by position depends on it.
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D2_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D2_Third.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D2_Fourth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D2_Fifth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D2_Sixth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' The total row swaps the flags. DurationSpecified is False, so no Duration is
                    ' written even though the field keeps its default value, and Description is
                    ' set to Total with DescriptionSpecified True.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D2_Total.ToString("F0")
                End With
                itemsList.Add(t)
            Else
                ' For a non-monthly period only AprOct, JulJan and the total are emitted. MayNov,
                ' JunDec, AugFeb and SepMar rows are absent rather than written as zero, and
                ' D2_Third to D2_Sixth are not read.
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D2_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' In this branch D2_Second feeds the JulJan slot, so the same property lands
                    ' in MayNov for Monthly but in JulJan otherwise.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D2_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D2_Total.ToString("F0")
                End With
                itemsList.Add(t)
            End If

            ' Assigning to the function name sets the return value. ToArray gives the caller a
            ' fixed-size array: seven or three rows when nothing failed.
            V4_getServiceTaxPaidByCenvatCredit = itemsList.ToArray
        Catch ex As Exception
            ' The exception is shown rather than rethrown. The rows added before the failure are
            ' still returned, so the caller can receive a shorter array, or an empty one if the
            ' first row failed.
            MessageBox.Show("getServiceTaxPaidByCenvatCredit " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            V4_getServiceTaxPaidByCenvatCredit = itemsList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Returns the D3_ series in the same shape as the D2_ rows, each Value being the F0 string of
    ''' the matching D3_ property.
    ''' </summary>
    Public Function V4_getTaxRuleSixOneAs() As V4.T_GENERAL_DATA_ONE()
        Dim itemsList = New List(Of V4.T_GENERAL_DATA_ONE)
        Try
            Dim t As V4.T_GENERAL_DATA_ONE = Nothing

            ' Worked case: with Monthly, D3_First through D3_Sixth equal to 10, 20, 30, 40, 50, 60
            ' and D3_Total 210, the rows read AprOct "10", MayNov "20", JunDec "30", JulJan "40",
            ' AugFeb "50", SepMar "60" and Total "210".
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D3_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D3_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D3_Third.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D3_Fourth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D3_Fifth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D3_Sixth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' The Total row is last in both branches and is the only row with
                    ' DescriptionSpecified set, so a consumer can find it by that flag as well as
                    ' by position.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D3_Total.ToString("F0")
                End With
                itemsList.Add(t)
            Else
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D3_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' Worked case for the Else branch: with D3_First 100, D3_Second 250 and
                    ' D3_Total 350, the array is AprOct "100", JulJan "250", Total "350". D3_Third
                    ' to D3_Sixth are ignored whatever they hold.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D3_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D3_Total.ToString("F0")
                End With
                itemsList.Add(t)
            End If

            ' The Catch below sets the result again, so both the success and the failure path end
            ' with an array and not Nothing.
            V4_getTaxRuleSixOneAs = itemsList.ToArray
        Catch ex As Exception
            ' Because the function still returns normally after the message, the caller can only
            ' tell that rows are missing by checking the array length.
            MessageBox.Show("getTaxRuleSixOneAs " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            V4_getTaxRuleSixOneAs = itemsList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Returns the D4_ series as rows in the same layout. It gives AprOct to SepMar plus Total when
    ''' the period is Monthly, and AprOct, JulJan and Total otherwise.
    ''' </summary>
    Public Function V4_getExcessPaidEarlierAdjusts6_3() As V4.T_GENERAL_DATA_ONE()
        Dim itemsList = New List(Of V4.T_GENERAL_DATA_ONE)
        Try
            Dim t As V4.T_GENERAL_DATA_ONE = Nothing

            ' m_ReturnUnitPeriod is read once here, so the choice between seven and three rows is
            ' fixed for the rest of the call.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' If reading or formatting D4_First throws before the first Add, the list is
                    ' still empty and the Catch path returns a zero-length array.
                    .Value = D4_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_Third.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_Fourth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_Fifth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_Sixth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' Same flag pattern as the other total rows: only Description is emitted for
                    ' this entry, taking its Value from D4_Total.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D4_Total.ToString("F0")
                End With
                itemsList.Add(t)
            Else
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' As in the other sections, the second property of the series fills the JulJan
                    ' slot in the non-monthly layout.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D4_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D4_Total.ToString("F0")
                End With
                itemsList.Add(t)
            End If

            ' ToArray on the filled list gives the caller seven rows for Monthly or three
            ' otherwise.
            V4_getExcessPaidEarlierAdjusts6_3 = itemsList.ToArray
        Catch ex As Exception
            ' Failure is handled as in the other sections: the message is shown and the partly
            ' filled list is returned as an array.
            MessageBox.Show("getExcessPaidEarlierAdjusts6_3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            V4_getExcessPaidEarlierAdjusts6_3 = itemsList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Returns the D5_ series as rows in the same two layouts. Every row is a new object built on
    ''' each call, so changing an element of one returned array does not affect the result of
    ''' another call.
    ''' </summary>
    Public Function V4_getExcessPaidEarlierAdjusts4A() As V4.T_GENERAL_DATA_ONE()
        Dim itemsList = New List(Of V4.T_GENERAL_DATA_ONE)
        Try
            Dim t As V4.T_GENERAL_DATA_ONE = Nothing

            ' Worked case: with Monthly, D5_Second 1500.4 and every other D5_ period value 0, the
            ' MayNov row is "1500" and each other period row is "0", because F0 drops the
            ' fraction.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_Third.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_Fourth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_Fifth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_Sixth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' Clearing DurationSpecified keeps the Duration out of the serialized total
                    ' row. The order of these assignments inside With has no effect on the result.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D5_Total.ToString("F0")
                End With
                itemsList.Add(t)
            Else
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' D5_Second goes to JulJan here, so the numbering of the D5_ properties
                    ' follows row position, not the period names.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D5_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D5_Total.ToString("F0")
                End With
                itemsList.Add(t)
            End If

            ' The returned array holds the D5_ rows in the order they were added.
            V4_getExcessPaidEarlierAdjusts4A = itemsList.ToArray
        Catch ex As Exception
            ' Any exception stops row building at the failing row. Later rows, including the
            ' total, are then missing from the returned array.
            MessageBox.Show("getExcessPaidEarlierAdjusts4A " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            V4_getExcessPaidEarlierAdjusts4A = itemsList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Returns the D6_ series as rows, the last of the five sections, in the same seven-row or
    ''' three-row layout.
    ''' </summary>
    Public Function V4_getExcessPaidEarlierAdjusts4C() As V4.T_GENERAL_DATA_ONE()
        Dim itemsList = New List(Of V4.T_GENERAL_DATA_ONE)
        Try
            Dim t As V4.T_GENERAL_DATA_ONE = Nothing

            ' The same test on m_ReturnUnitPeriod as the other sections, so all five arrays share
            ' one layout for a given period setting.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Each Value is a string, so D6_First is formatted here with F0 rather than
                    ' stored as a number.
                    .Value = D6_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_Third.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_Fourth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_Fifth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_Sixth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' The total row has no Duration written. D6_Total is used as given and is not
                    ' checked against the period rows.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D6_Total.ToString("F0")
                End With
                itemsList.Add(t)
            Else
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' D6_Second fills JulJan in the non-monthly layout, matching the other
                    ' sections.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D6_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D6_Total.ToString("F0")
                End With
                itemsList.Add(t)
            End If

            ' On success the array has seven rows for Monthly and three otherwise, with the total
            ' last.
            V4_getExcessPaidEarlierAdjusts4C = itemsList.ToArray
        Catch ex As Exception
            MessageBox.Show("getExcessPaidEarlierAdjusts4A " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The rows gathered before the exception are returned, so this function, like the
            ' others, never returns Nothing.
            V4_getExcessPaidEarlierAdjusts4C = itemsList.ToArray
        End Try
    End Function
End Class
