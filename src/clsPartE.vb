' Holds the row E1 to E8 amounts of this part of the return, each split into six period columns
' plus a total, and turns rows E1 to E4 into arrays of V5.T_GENERAL_DATA_ONE entries for the V5
' XML schema. Each of the four V5 functions reads one row through its E?_First … E?_Total
' properties and picks a layout from m_ReturnUnitPeriod. The Monthly layout gives six period
' entries plus a Total entry. Any other value gives two period entries plus a Total entry. Amounts
' are written as whole-number strings. On an exception, each function shows a message box and
' returns whatever entries it had already built.
Option Explicit On

Imports System.Windows.Forms
Imports System
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Collections.Generic
Imports System.Linq
Imports System.ComponentModel

<Serializable()>
Partial Public Class clsPartE
    Implements INotifyPropertyChanged


    Private m_AutoFillE1Row As Boolean
    Private m_EduCessPayableTotalRow As clsReturnRow

#Region "Properties"

#Region "EduCessPayable"
    ''' <summary>
    ''' Period-column backing values for rows E1 to E8; with the Second to Sixth and Total groups
    ''' below, this region holds 56 Double fields, eight per column.
    ''' </summary>
    Private m_E1_First As Double
    Private m_E2_First As Double
    Private m_E3_First As Double
    Private m_E4_First As Double
    Private m_E5_First As Double
    Private m_E6_First As Double
    Private m_E7_First As Double
    Private m_E8_First As Double

    Private m_E1_Second As Double
    Private m_E2_Second As Double
    Private m_E3_Second As Double
    Private m_E4_Second As Double
    Private m_E5_Second As Double
    Private m_E6_Second As Double
    Private m_E7_Second As Double
    Private m_E8_Second As Double

    Private m_E1_Third As Double
    Private m_E2_Third As Double
    Private m_E3_Third As Double
    Private m_E4_Third As Double
    Private m_E5_Third As Double
    Private m_E6_Third As Double
    Private m_E7_Third As Double
    Private m_E8_Third As Double

    Private m_E1_Fourth As Double
    Private m_E2_Fourth As Double
    Private m_E3_Fourth As Double
    Private m_E4_Fourth As Double
    Private m_E5_Fourth As Double
    Private m_E6_Fourth As Double
    Private m_E7_Fourth As Double
    Private m_E8_Fourth As Double

    Private m_E1_Fifth As Double
    Private m_E2_Fifth As Double
    Private m_E3_Fifth As Double
    Private m_E4_Fifth As Double
    Private m_E5_Fifth As Double
    Private m_E6_Fifth As Double
    Private m_E7_Fifth As Double
    Private m_E8_Fifth As Double

    Private m_E1_Sixth As Double
    Private m_E2_Sixth As Double
    Private m_E3_Sixth As Double
    Private m_E4_Sixth As Double
    Private m_E5_Sixth As Double
    Private m_E6_Sixth As Double
    Private m_E7_Sixth As Double
    Private m_E8_Sixth As Double

    ''' <summary>
    ''' Row totals are kept as separate fields; the V5 functions in this file export them as stored
    ''' and do not add up the period columns themselves.
    ''' </summary>
    Private m_E1_Total As Double
    Private m_E2_Total As Double
    Private m_E3_Total As Double
    Private m_E4_Total As Double
    Private m_E5_Total As Double
    Private m_E6_Total As Double
    Private m_E7_Total As Double
    Private m_E8_Total As Double

#End Region


#End Region


    Private IsBusyInCalculating As Boolean
    Private m_Changed As Boolean

    ''' <summary>
    ''' Standard INotifyPropertyChanged event, so bound UI can refresh when a row value changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Event EduCessCenvatCreditChanged As EduCessCenvatCreditChangedEventHandler
    Public Event CashPaymentRowChanged As CashPaymentRowChangedEventHandler
    ''' <summary>
    ''' BindingList lets validation results be bound directly to a grid or list control.
    ''' </summary>
    Private m_ErrorMessages As BindingList(Of clsValidateInfo)
    Private m_WarningMessages As BindingList(Of clsValidateInfo)

    Private m_ReturnPeriod As enmST_Return_Period
    ''' <summary>
    ''' The only state the V5 functions branch on: Monthly selects the seven-entry layout, and every
    ''' other value, including the default, selects the three-entry layout.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod

#Region "V5 Schema Version XML Begin"

    ''' <summary>
    ''' Builds the row E1 entries. The Monthly layout gives seven entries in the order AprOct,
    ''' MayNov, JunDec, JulJan, AugFeb, SepMar, Total. The other layout gives three entries: AprOct,
    ''' JulJan, Total. Each entry is a new object, so callers can change the returned array without
    ''' touching this instance.
    ''' </summary>
    Public Function V5_getEduCessPaidInCash() As V5.T_GENERAL_DATA_ONE()
        Dim listOne As New List(Of V5.T_GENERAL_DATA_ONE)
        Try

            Dim oRow1 As V5.T_GENERAL_DATA_ONE = Nothing

            ' The enum is compared only against Monthly, so a new enReturnUnitPeriod member would
            ' quietly get the short layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    ' "F0" rounds to no decimal places with no group separators, so 1234.56
                    ' becomes "1235" and -12.4 becomes "-12"; fractional amounts never reach the
                    ' XML.
                    .Value = Me.E1_First.ToString("F0")
                    ' Under the XmlSerializer *Specified convention, a false flag leaves the
                    ' optional Description element out of the output for period entries.
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .Value = Me.E1_Second.ToString("F0")
                    .DescriptionSpecified = False


                End With

                listOne.Add(oRow1)


                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .Value = Me.E1_Third.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.E1_Fourth.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .Value = Me.E1_Fifth.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .Value = Me.E1_Sixth.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                ' The Total entry swaps the roles of the two flags: Duration is left out and
                ' Description is emitted, so a reader can tell the total apart from the period
                ' entries.
                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.E1_Total.ToString("F0")


                End With

                listOne.Add(oRow1)


            Else    ' yearly


                ' The short layout uses only the First and Second columns; E1_Third to E1_Sixth
                ' are never exported in this branch.
                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.E1_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    ' Here the JulJan tag carries E1_Second, while in the Monthly branch JulJan
                    ' carries E1_Fourth. The column-to-duration mapping depends on the layout.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.E1_Second.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.E1_Total.ToString("F0")

                End With

                listOne.Add(oRow1)

            End If

            ' ToArray copies the list, so the returned array has exactly as many elements as
            ' entries added: 7 for Monthly, 3 otherwise.
            Return listOne.ToArray()
        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace and offers OK and
            ' Cancel, but the button pressed is not read. Either way, execution continues to the
            ' return below.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getEduCessPaidInCash ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the method label and exception message are shown, with
                ' an OK button.
                MessageBox.Show("V5.getEduCessPaidInCash " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial results are returned instead of rethrowing; for example, a failure while
            ' building the third entry returns a two-element array. Callers cannot tell a short
            ' array from a complete one.
            Return listOne.ToArray()

        End Try
    End Function


    ''' <summary>
    ''' Same shape as V5_getEduCessPaidInCash but reads row E2. Monthly gives seven entries from
    ''' E2_First to E2_Sixth plus E2_Total, and the other layout gives E2_First, E2_Second and
    ''' E2_Total.
    ''' </summary>
    Public Function V5_getEduCessPaidByCenvatCredit() As V5.T_GENERAL_DATA_ONE()
        Dim listOne As New List(Of V5.T_GENERAL_DATA_ONE)
        Try

            Dim oRow1 As V5.T_GENERAL_DATA_ONE = Nothing

            ' The branch test and layouts must stay in step with the other three V5 functions, or
            ' rows exported for the same return would list different durations.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    ' Same whole-number formatting as row E1, so a value such as 0.4 is written as
                    ' "0".
                    .Value = Me.E2_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .Value = Me.E2_Second.ToString("F0")
                    .DescriptionSpecified = False


                End With

                listOne.Add(oRow1)


                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .Value = Me.E2_Third.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.E2_Fourth.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .Value = Me.E2_Fifth.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .Value = Me.E2_Sixth.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                ' The Total entry leaves Duration unspecified and sets Description to Total,
                ' matching the totals of the other rows.
                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.E2_Total.ToString("F0")


                End With

                listOne.Add(oRow1)


            Else    ' yearly


                ' Short layout for row E2: AprOct from E2_First, then JulJan from E2_Second.
                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.E2_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.E2_Second.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.E2_Total.ToString("F0")

                End With

                listOne.Add(oRow1)

            End If

            Return listOne.ToArray()
        Catch ex As Exception
            ' The error label names this method, so a shown message points to row E2's export.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getEduCessPaidByCenvatCredit ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessPaidByCenvatCredit " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As with the other functions, any entries built before the failure are returned and
            ' the exception goes no further.
            Return listOne.ToArray()

        End Try
    End Function

    ''' <summary>
    ''' Exports row E3 with the same structure. The seven-entry Monthly form reads E3_First to
    ''' E3_Sixth and E3_Total. The three-entry form reads E3_First, E3_Second and E3_Total.
    ''' </summary>
    Public Function V5_getTaxRuleSixOneAs() As V5.T_GENERAL_DATA_ONE()
        Dim listOne As New List(Of V5.T_GENERAL_DATA_ONE)
        Try

            Dim oRow1 As V5.T_GENERAL_DATA_ONE = Nothing

            ' A single comparison against Monthly decides between seven and three entries, as in
            ' the functions above.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    ' Amounts are rounded by "F0", so a stored 99.5 and the exported string can
                    ' differ by up to half a unit.
                    .Value = Me.E3_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .Value = Me.E3_Second.ToString("F0")
                    .DescriptionSpecified = False


                End With

                listOne.Add(oRow1)


                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .Value = Me.E3_Third.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.E3_Fourth.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .Value = Me.E3_Fifth.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .Value = Me.E3_Sixth.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                ' The final entry is always the Total, so a consumer can rely on the last array
                ' element being the row total on success.
                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.E3_Total.ToString("F0")


                End With

                listOne.Add(oRow1)


            Else    ' yearly


                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.E3_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                ' In the short layout, the E3_Second column is tagged JulJan, just as rows E1 and
                ' E2 are.
                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.E3_Second.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.E3_Total.ToString("F0")

                End With

                listOne.Add(oRow1)

            End If

            Return listOne.ToArray()
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' Shows the full error details, including the stack trace, only when a debugger is
                ' attached.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTaxRuleSixOneAs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTaxRuleSixOneAs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the partial list; no exception reaches the caller.
            Return listOne.ToArray()

        End Try
    End Function

    ''' <summary>
    ''' Exports row E4 in the same way: seven entries from E4_First to E4_Sixth plus E4_Total for
    ''' Monthly, otherwise three entries from E4_First, E4_Second and E4_Total.
    ''' </summary>
    Public Function V5_getExcessPaidEarlierAdjusts6_3() As V5.T_GENERAL_DATA_ONE()
        Dim listOne As New List(Of V5.T_GENERAL_DATA_ONE)
        Try

            Dim oRow1 As V5.T_GENERAL_DATA_ONE = Nothing

            ' Layout choice is identical to the other functions, so all four arrays for one return
            ' have the same length and duration order.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    ' Each value is read through the E4_First property rather than the field, so
                    ' any logic in the property getter applies to the export.
                    .Value = Me.E4_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .Value = Me.E4_Second.ToString("F0")
                    .DescriptionSpecified = False


                End With

                listOne.Add(oRow1)


                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True

                    .Value = Me.E4_Third.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.E4_Fourth.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True

                    .Value = Me.E4_Fifth.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True

                    .Value = Me.E4_Sixth.ToString("F0")


                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                ' Total entry: Duration is omitted, and Description is set and flagged as
                ' specified.
                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.E4_Total.ToString("F0")


                End With

                listOne.Add(oRow1)


            Else    ' yearly


                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.E4_First.ToString("F0")
                    .DescriptionSpecified = False
                End With

                listOne.Add(oRow1)

                ' Second and last period entry of the short layout, tagged JulJan and taken from
                ' the E4_Second column.
                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True

                    .Value = Me.E4_Second.ToString("F0")

                    .DescriptionSpecified = False

                End With

                listOne.Add(oRow1)

                oRow1 = New V5.T_GENERAL_DATA_ONE
                With oRow1
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.E4_Total.ToString("F0")

                End With

                listOne.Add(oRow1)

            End If

            ' On success, returns 7 elements for Monthly and 3 for any other period unit.
            Return listOne.ToArray()
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getExcessPaidEarlierAdjusts6_3 ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getExcessPaidEarlierAdjusts6_3 " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The failure path also returns an array, possibly empty if the first entry failed,
            ' rather than Nothing.
            Return listOne.ToArray()

        End Try
    End Function

#End Region


End Class
