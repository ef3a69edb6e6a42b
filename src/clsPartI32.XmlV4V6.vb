' Builds the arrays of period-tagged amounts for the education cess credit section of a return, in
' two schema generations (V4 and V6), by reading the class's I3_* amount fields. Each array
' builder checks m_ReturnUnitPeriod. The Monthly branch emits six records keyed AprOct through
' SepMar from the First to Sixth fields. Any other value emits two records, AprOct and JulJan,
' from First and Second only. V6_getEduCessTakenAndUtilised assembles the whole V6 section from
' the other builders, and every shown method catches its own exceptions, shows a message box and
' returns what it had built so far.
Option Strict Off
Option Explicit On
Imports EvsaTia.SharedClass
Imports System.ComponentModel
Partial Public Class clsPartI32 : Implements INotifyPropertyChanged

    ''' <summary>
    ''' Returns closing-balance records for V4 from the I3_4 field family. The array order follows
    ''' the order of the Add calls, so AprOct is always at index 0 and the remaining keys follow in
    ''' the sequence written below.
    ''' </summary>
    Private Function V4_getClosingBalance() As V4.T_GENERAL_DATA_FOUR()
        ' A list is used rather than a fixed array so that the catch block can still return the
        ' records already added when a later step throws.
        Dim returnList As New List(Of V4.T_GENERAL_DATA_FOUR)
        Try
            Dim dataV4 As V4.T_GENERAL_DATA_FOUR = Nothing
            ' Any period value other than Monthly, not just one particular alternative, falls
            ' through to the two-record branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                dataV4 = New V4.T_GENERAL_DATA_FOUR
                With dataV4
                    ' DurationSpecified must be set alongside Duration. The Specified flags follow
                    ' the XmlSerializer pattern, where a False flag leaves the matching member out
                    ' of the output.
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' "F0" formats as fixed-point with no decimal places and rounds the fraction.
                    ' For example, 1234.56 becomes "1235" and 99.4 becomes "99".
                    .Value = I3_4_First.ToString("F0")
                End With
                returnList.Add(dataV4)
                dataV4 = New V4.T_GENERAL_DATA_FOUR
                With dataV4
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_4_Second.ToString("F0")
                End With
                returnList.Add(dataV4)
                dataV4 = New V4.T_GENERAL_DATA_FOUR
                With dataV4
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_4_Third.ToString("F0")
                End With
                returnList.Add(dataV4)
                dataV4 = New V4.T_GENERAL_DATA_FOUR
                With dataV4
                    ' In the monthly branch JulJan is the fourth record, filled from I3_4_Fourth.
                    ' In the other branch the same JulJan key is filled from I3_4_Second instead.
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Fourth.ToString("F0")
                End With
                returnList.Add(dataV4)
                dataV4 = New V4.T_GENERAL_DATA_FOUR
                With dataV4
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_4_Fifth.ToString("F0")
                End With
                returnList.Add(dataV4)
                dataV4 = New V4.T_GENERAL_DATA_FOUR
                With dataV4
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_4_Sixth.ToString("F0")
                End With
                returnList.Add(dataV4)
            Else
                ' Only two records are built here, AprOct from the First field and JulJan from the
                ' Second field. The Third to Sixth fields are not read on this path.
                dataV4 = New V4.T_GENERAL_DATA_FOUR
                With dataV4
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_4_First.ToString("F0")
                End With
                returnList.Add(dataV4)
                dataV4 = New V4.T_GENERAL_DATA_FOUR
                With dataV4
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Second.ToString("F0")
                End With
                returnList.Add(dataV4)
            End If
            ' The caller receives a new array of exactly six or exactly two elements, depending on
            ' the branch taken.
            Return returnList.ToArray
        Catch ex As Exception
            ' The message box is modal, so the return waits until the user dismisses it. If the
            ' exception came before the first Add, the result is an empty array, not Nothing.
            MessageBox.Show("getClosingBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return returnList.ToArray
        End Try
    End Function
#Region "VERSION 6 ONWARAD"
    ''' <summary>
    ''' Assembles the V6 cess section by calling the four section builders in this order: opening
    ''' balance, credit taken, credit utilised, closing balance. Each assignment finishes before the
    ''' next builder runs.
    ''' </summary>
    Friend Function V6_getEduCessTakenAndUtilised() As V6.CENVATCREDUCESS
        Dim educess As New V6.CENVATCREDUCESS
        Try
            With educess
                ' The shown array builders catch their own exceptions, so a failure inside
                ' V6_getOpeningBalance yields a shorter array here rather than reaching this
                ' method's catch.
                .EDUOPENINGBALANCES = Me.V6_getOpeningBalance
                .EDUCREDITTAKENON = Me.V6_getCenvatCreditTaken
                .EDUCREDITUTILIZED = Me.V6_getCenvatCreditUtilized
                .EDUCENVATCLOBALS = Me.V6_getClosingBalance
            End With
            Return educess
        Catch ex As Exception
            ' With a debugger attached, the message adds the stack trace and offers OK and Cancel.
            ' The button pressed is not read, so both choices lead to the same return.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessTakenAndUtilised ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessTakenAndUtilised " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The object is returned even after a failure. Properties not yet assigned when the
            ' exception occurred keep whatever the V6.CENVATCREDUCESS constructor left in them.
            Return educess
        End Try
    End Function
    ''' <summary>
    ''' Builds opening-balance records for V6 from the I3_1 field family, with the same six-or-two
    ''' layout as the V4 closing-balance builder.
    ''' </summary>
    Friend Function V6_getOpeningBalance() As V6.T_GENERAL_DATA_TWO()
        Dim returnList As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim dataV6 As V6.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    ' The monthly keys run AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar and map
                    ' one-to-one onto the First to Sixth fields.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    ' Description is never filled in by these builders, so its flag stays False
                    ' and the element is omitted from the serialized record.
                    .DescriptionSpecified = False
                    .Value = I3_1_First.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Third.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' As an example, if I3_1_Fourth holds 5000.7, the JulJan record carries the
                    ' text "5001".
                    .Value = I3_1_Fourth.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Fifth.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Sixth.ToString("F0")
                End With
                returnList.Add(dataV6)
            Else
                ' In the non-monthly branch, the amounts held in I3_1_Third to I3_1_Sixth are
                ' ignored even if they are non-zero.
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_First.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0")
                End With
                returnList.Add(dataV6)
            End If
            ' Nothing here filters out zero amounts, so a zero field still produces a record with
            ' the value "0".
            Return returnList.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getOpeningBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getOpeningBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' This may be a partial array, for example holding only the first three monthly
            ' records if the fourth step threw.
            Return returnList.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Fills the credit-taken section from the per-source builders, then adds the specify entries
    ''' and the total. The assignments run in the order written.
    ''' </summary>
    Friend Function V6_getCenvatCreditTaken() As V6.EDUCREDITTAKENON
        Dim educredittaken As New V6.EDUCREDITTAKENON
        Try
            With educredittaken
                .EDUINPUTS = Me.V6_getInputs
                .EDUCAPITALGOODS = Me.V6_getCapitalGoods
                .EDUDIRECTINPUTSERVICESRECDS = Me.V6_getDirectInputServices
                .EDUINPUTSERVICEDISTRIBUTORRECDS = Me.V6_getInputServiceDistributor
                .EDULTUINTERUNITTRANSFERS = Me.V6_getPaymentLtuInterUnitTransfer
                .EDUCREDITTAKENOTHERS = Me.V6_getOtherCreditTaken
                ' This call has no Me qualifier, unlike its neighbours, but both forms call the
                ' same instance member.
                .PLEASESPECIFYS = V6_getTakenSpecifys()
                ' The total comes from V6_getTotalCreditTaken, not from the arrays assigned above
                ' in this method, so the two are not reconciled here.
                .EDUTOTALS = Me.V6_getTotalCreditTaken
            End With

            Return educredittaken
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getCenvatCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getCenvatCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the section builder, properties assigned before a failure are kept, and later
            ' ones keep their constructed values.
            Return educredittaken
        End Try
    End Function
    ''' <summary>
    ''' Builds the credit taken on inputs from the I3_2_1 fields. The record layout and error
    ''' handling are the same as in V6_getOpeningBalance.
    ''' </summary>
    Friend Function V6_getInputs() As V6.T_GENERAL_DATA_TWO()
        Dim returnList As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim dataV6 As V6.T_GENERAL_DATA_TWO = Nothing
            ' The Monthly branch yields six records and the other branch yields two, matching the
            ' other builders so that the sections line up period by period.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_First.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Second.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Third.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Fourth.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Fifth.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Sixth.ToString("F0")
                End With
                returnList.Add(dataV6)
            Else
                ' Non-monthly returns carry AprOct from I3_2_1_First and JulJan from
                ' I3_2_1_Second.
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_First.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Second.ToString("F0")
                End With
                returnList.Add(dataV6)
            End If
            Return returnList.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                ' The caption and the method label in the message identify which builder failed,
                ' because the caller sees no exception.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getInputs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getInputs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return returnList.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the credit taken on capital goods from the I3_2_2 fields. Its structure matches
    ''' V6_getInputs, so any change to the period layout must be made in each builder separately.
    ''' </summary>
    Friend Function V6_getCapitalGoods() As V6.T_GENERAL_DATA_TWO()
        Dim returnList As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim dataV6 As V6.T_GENERAL_DATA_TWO = Nothing
            ' The branch test reads m_ReturnUnitPeriod at call time, so changing that field
            ' between calls changes how many records each section returns.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_First.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Second.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Third.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Fourth.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Fifth.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Sixth.ToString("F0")
                End With
                returnList.Add(dataV6)
            Else
                ' The two non-monthly records reuse the AprOct and JulJan keys from the monthly
                ' set rather than using separate keys.
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_First.ToString("F0")
                End With
                returnList.Add(dataV6)
                dataV6 = New V6.T_GENERAL_DATA_TWO
                With dataV6
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Second.ToString("F0")
                End With
                returnList.Add(dataV6)
            End If
            Return returnList.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getCapitalGoods ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getCapitalGoods " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Whatever was added before the failure is returned, possibly an empty array.
            Return returnList.ToArray
        End Try
    End Function
#End Region
End Class
