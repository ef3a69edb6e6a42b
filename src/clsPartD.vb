' Holds the figures for the D, DA and DB rows of a return as Doubles, one per period column (First
' to Sixth) plus a Total, and turns the D1, D2 and D3 rows into arrays of V5.T_GENERAL_DATA_ONE
' for export. Each builder reads the return unit period field. When it is Monthly, the builder
' emits six Duration-tagged entries and a Total entry; for any other value it emits two
' Duration-tagged entries and a Total entry. Every value is formatted with "F0", so only whole
' numbers reach the output. Any exception is shown in a message box, and the entries built up to
' that point are still returned.
Imports System.IO

<Serializable()>
Partial Public Class clsPartD

    Implements ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Row-specific notifications that are separate from PropertyChanged; their handler delegate
    ''' types determine what arguments subscribers receive.
    ''' </summary>
    Public Event STCenvatCreditChanged As STCenvatCreditChangedEventHandler
    Public Event CashPaymentRowChanged As CashPaymentRowChangedEventHandler
    Public Event KKCessCenvatCreditChanged As KKCessCenvatCreditChangedEventHandler

    ''' <summary>
    ''' One flag each for the D1, DA1 and DB1 row groups; all three are False until something
    ''' assigns them.
    ''' </summary>
    Private m_AutoFillD1Row As Boolean
    Private m_AutoFillDA1Row As Boolean
    Private m_AutoFillDB1Row As Boolean

    ''' <summary>
    ''' References to row objects for the payable totals; they stay Nothing until assigned, so code
    ''' that reads them must allow for that.
    ''' </summary>
    Private m_ServiceTaxPayableTotalRow As clsReturnRow
    Private m_SBCessPayableTotalRow As clsReturnRow
    Private m_KrishiCessPayableTotalRow As clsReturnRow

#Region "Values for D' Row"
    ''' <summary>
    ''' The D grid is eight rows, D1 to D8, each with six period columns and a Total. Monthly export
    ''' reads all six columns, other periods read only First and Second, and every column defaults
    ''' to 0 until set.
    ''' </summary>
    Private m_D1_First As Double
    Private m_D2_First As Double
    Private m_D3_First As Double
    Private m_D4_First As Double
    Private m_D5_First As Double
    Private m_D6_First As Double
    Private m_D7_First As Double
    Private m_D8_First As Double

    Private m_D1_Second As Double
    Private m_D2_Second As Double
    Private m_D3_Second As Double
    Private m_D4_Second As Double
    Private m_D5_Second As Double
    Private m_D6_Second As Double
    Private m_D7_Second As Double
    Private m_D8_Second As Double

    Private m_D1_Third As Double
    Private m_D2_Third As Double
    Private m_D3_Third As Double
    Private m_D4_Third As Double
    Private m_D5_Third As Double
    Private m_D6_Third As Double
    Private m_D7_Third As Double
    Private m_D8_Third As Double

    Private m_D1_Fourth As Double
    Private m_D2_Fourth As Double
    Private m_D3_Fourth As Double
    Private m_D4_Fourth As Double
    Private m_D5_Fourth As Double
    Private m_D6_Fourth As Double
    Private m_D7_Fourth As Double
    Private m_D8_Fourth As Double

    Private m_D1_Fifth As Double
    Private m_D2_Fifth As Double
    Private m_D3_Fifth As Double
    Private m_D4_Fifth As Double
    Private m_D5_Fifth As Double
    Private m_D6_Fifth As Double
    Private m_D7_Fifth As Double
    Private m_D8_Fifth As Double

    Private m_D1_Sixth As Double
    Private m_D2_Sixth As Double
    Private m_D3_Sixth As Double
    Private m_D4_Sixth As Double
    Private m_D5_Sixth As Double
    Private m_D6_Sixth As Double
    Private m_D7_Sixth As Double
    Private m_D8_Sixth As Double

    Private m_D1_Total As Double
    Private m_D2_Total As Double
    Private m_D3_Total As Double
    Private m_D4_Total As Double
    Private m_D5_Total As Double
    Private m_D6_Total As Double
    Private m_D7_Total As Double
    Private m_D8_Total As Double

    ''' <summary>
    ''' The DA grid has the same column layout as the D grid but only six rows, DA1 to DA6.
    ''' </summary>
    Private m_DA1_First As Double
    Private m_DA2_First As Double
    Private m_DA3_First As Double
    Private m_DA4_First As Double
    Private m_DA5_First As Double
    Private m_DA6_First As Double

    Private m_DA1_Second As Double
    Private m_DA2_Second As Double
    Private m_DA3_Second As Double
    Private m_DA4_Second As Double
    Private m_DA5_Second As Double
    Private m_DA6_Second As Double

    Private m_DA1_Third As Double
    Private m_DA2_Third As Double
    Private m_DA3_Third As Double
    Private m_DA4_Third As Double
    Private m_DA5_Third As Double
    Private m_DA6_Third As Double

    Private m_DA1_Fourth As Double
    Private m_DA2_Fourth As Double
    Private m_DA3_Fourth As Double
    Private m_DA4_Fourth As Double
    Private m_DA5_Fourth As Double
    Private m_DA6_Fourth As Double

    Private m_DA1_Fifth As Double
    Private m_DA2_Fifth As Double
    Private m_DA3_Fifth As Double
    Private m_DA4_Fifth As Double
    Private m_DA5_Fifth As Double
    Private m_DA6_Fifth As Double

    Private m_DA1_Sixth As Double
    Private m_DA2_Sixth As Double
    Private m_DA3_Sixth As Double
    Private m_DA4_Sixth As Double
    Private m_DA5_Sixth As Double
    Private m_DA6_Sixth As Double

    Private m_DA1_Total As Double
    Private m_DA2_Total As Double
    Private m_DA3_Total As Double
    Private m_DA4_Total As Double
    Private m_DA5_Total As Double
    Private m_DA6_Total As Double
#End Region

    ''' <summary>
    ''' DA4_1 is a separate row with the same seven columns, kept apart from the six DA rows above.
    ''' </summary>
    Private m_DA4_1_First As Double
    Private m_DA4_1_Second As Double
    Private m_DA4_1_Third As Double
    Private m_DA4_1_Fourth As Double
    Private m_DA4_1_Fifth As Double
    Private m_DA4_1_Sixth As Double
    Private m_DA4_1_Total As Double


    ''' <summary>
    ''' The DB grid has eight rows, DB1 to DB8, each declared as its own block of six period columns
    ''' plus a Total.
    ''' </summary>
    Private m_DB1_First As Double
    Private m_DB1_Second As Double
    Private m_DB1_Third As Double
    Private m_DB1_Fourth As Double
    Private m_DB1_Fifth As Double
    Private m_DB1_Sixth As Double
    Private m_DB1_Total As Double


    Private m_DB2_First As Double
    Private m_DB2_Second As Double
    Private m_DB2_Third As Double
    Private m_DB2_Fourth As Double
    Private m_DB2_Fifth As Double
    Private m_DB2_Sixth As Double
    Private m_DB2_Total As Double

    Private m_DB3_First As Double
    Private m_DB3_Second As Double
    Private m_DB3_Third As Double
    Private m_DB3_Fourth As Double
    Private m_DB3_Fifth As Double
    Private m_DB3_Sixth As Double
    Private m_DB3_Total As Double


    Private m_DB4_First As Double
    Private m_DB4_Second As Double
    Private m_DB4_Third As Double
    Private m_DB4_Fourth As Double
    Private m_DB4_Fifth As Double
    Private m_DB4_Sixth As Double
    Private m_DB4_Total As Double


    Private m_DB5_First As Double
    Private m_DB5_Second As Double
    Private m_DB5_Third As Double
    Private m_DB5_Fourth As Double
    Private m_DB5_Fifth As Double
    Private m_DB5_Sixth As Double
    Private m_DB5_Total As Double

    Private m_DB6_First As Double
    Private m_DB6_Second As Double
    Private m_DB6_Third As Double
    Private m_DB6_Fourth As Double
    Private m_DB6_Fifth As Double
    Private m_DB6_Sixth As Double
    Private m_DB6_Total As Double

    Private m_DB7_First As Double
    Private m_DB7_Second As Double
    Private m_DB7_Third As Double
    Private m_DB7_Fourth As Double
    Private m_DB7_Fifth As Double
    Private m_DB7_Sixth As Double
    Private m_DB7_Total As Double

    Private m_DB8_First As Double
    Private m_DB8_Second As Double
    Private m_DB8_Third As Double
    Private m_DB8_Fourth As Double
    Private m_DB8_Fifth As Double
    Private m_DB8_Sixth As Double
    Private m_DB8_Total As Double

    Private IsBusyInCalculating As Boolean

#Region "Previous Code"

    ''' <summary>
    ''' The error and warning lists are BindingLists, so bound grids or lists receive ListChanged
    ''' notifications when clsValidateInfo entries are added or removed; both are Nothing until
    ''' created.
    ''' </summary>
    Private m_Changed As Boolean
    Private m_ErrorMessages As ComponentModel.BindingList(Of clsValidateInfo)
    Private m_WarningMessages As ComponentModel.BindingList(Of clsValidateInfo)

    ''' <summary>
    ''' This period value is a different field from the return unit period that the builders below
    ''' test to choose between six and two columns.
    ''' </summary>
    Private m_ReturnPeriod As enmST_Return_Period

    ''' <summary>
    ''' Raising this event with a property name is what keeps bound UI in step with the fields
    ''' above; subscribers are also serialized along with the instance.
    ''' </summary>
    Public Event PropertyChanged As ComponentModel.PropertyChangedEventHandler Implements ComponentModel.INotifyPropertyChanged.PropertyChanged


#End Region

#Region "V5 builder functions"
    ''' <summary>
    ''' Builds the export entries for the D1 row. For example, with a Monthly unit period and
    ''' D1_First = 1234.6, the first entry gets Duration AprOct and Value "1235". The array always
    ''' ends with a Total entry whose value is D1_Total exactly as stored; it is not re-added from
    ''' the period columns, so the caller must have kept D1_Total consistent.
    ''' </summary>
    Public Function V5_getServiceTaxPaidInCash() As V5.T_GENERAL_DATA_ONE()
        Dim arrReturn As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim obj As V5.T_GENERAL_DATA_ONE = Nothing

            ' The Monthly branch maps the columns in this fixed order: First→AprOct,
            ' Second→MayNov, Third→JunDec, Fourth→JulJan, Fifth→AugFeb, Sixth→SepMar. The order of
            ' the Add calls is the order of the elements in the returned array.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    ' Under the XmlSerializer "Specified" convention, a member whose companion
                    ' XxxSpecified is False is left out of the XML. Period entries therefore carry
                    ' a Duration and no Description.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" rounds to zero decimals and uses the current culture. For example,
                    ' 1234.4 becomes "1234", and a negative value keeps its sign.
                    .Value = Me.D1_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Third.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Fourth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Fifth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Sixth.ToString("F0")
                End With
                arrReturn.Add(obj)

                ' The total entry reverses the pattern: DurationSpecified is False so no Duration
                ' is written, and Description is set to Total and marked specified.
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.D1_Total.ToString("F0")
                End With
                arrReturn.Add(obj)

            Else
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D1_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.D1_Total.ToString("F0")
                End With
                arrReturn.Add(obj)
            End If

            ' ToArray copies the list into an array, so later changes to arrReturn cannot affect
            ' what the caller received.
            Return arrReturn.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message includes the exception text and stack trace on
            ' separate lines; without one, only the method label and the message are shown.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getServiceTaxPaidInCash ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getServiceTaxPaidInCash " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever was added before the failure instead of Nothing. A failure after
            ' three Adds in the Monthly branch yields a three-entry array, so callers always get
            ' an array but cannot assume it has seven or three entries.
            Return arrReturn.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Same construction as the D1 builder, but it reads the D2 columns and D2_Total. With a
    ''' Monthly unit period it yields seven entries (six periods and Total); otherwise it yields
    ''' three.
    ''' </summary>
    Public Function V5_getServiceTaxPaidByCenvatCredit() As V5.T_GENERAL_DATA_ONE()
        Dim arrReturn As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim obj As V5.T_GENERAL_DATA_ONE = Nothing

            ' The Duration order here matches the D1 builder exactly, so entry i of this array and
            ' entry i of the D1 array describe the same period column.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Third.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Fourth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Fifth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Sixth.ToString("F0")
                End With
                arrReturn.Add(obj)

                ' The Total value is D2_Total as stored, with no summing of D2_First through
                ' D2_Sixth at this point.
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.D2_Total.ToString("F0")
                End With
                arrReturn.Add(obj)

            Else
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D2_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.D2_Total.ToString("F0")
                End With
                arrReturn.Add(obj)
            End If

            ' The list is copied to an array on success; the catch block below returns the partial
            ' list the same way.
            Return arrReturn.ToArray
        Catch ex As Exception
            ' Error reporting follows the D1 builder; only the label text naming the method
            ' differs.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getServiceTaxPaidByCenvatCredit ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getServiceTaxPaidByCenvatCredit " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returning the partial array keeps the caller's code path the same on failure, at the
            ' cost of a possibly short result.
            Return arrReturn.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the D3 row's export entries the same way as the D1 and D2 builders, reading the D3
    ''' columns and D3_Total. The entry count depends only on whether the unit period is Monthly,
    ''' not on the values, so zero columns still produce entries with Value "0".
    ''' </summary>
    Public Function V5_getTaxRuleSixOneAs() As V5.T_GENERAL_DATA_ONE()
        Dim arrReturn As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim obj As V5.T_GENERAL_DATA_ONE = Nothing

            ' The same Monthly test chooses between the six-column and two-column layouts, so all
            ' three builders give arrays of equal length for a given return.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Third.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Fourth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Fifth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Sixth.ToString("F0")
                End With
                arrReturn.Add(obj)

                ' D3_Total is written as-is. For example, D3_First = 100 and D3_Second = 50 with
                ' D3_Total = 0 export a Total of "0".
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.D3_Total.ToString("F0")
                End With
                arrReturn.Add(obj)

            Else
                ' Non-Monthly export of D3: two period entries, AprOct from D3_First and JulJan
                ' from D3_Second, then the Total.
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D3_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.D3_Total.ToString("F0")
                End With
                arrReturn.Add(obj)
            End If

            ' On success the three-entry or seven-entry array is returned.
            Return arrReturn.ToArray
        Catch ex As Exception
            ' On failure the message box blocks until dismissed; the partial array is then
            ' returned below.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTaxRuleSixOneAs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTaxRuleSixOneAs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return arrReturn.ToArray
        End Try
    End Function


#End Region

End Class
