' Builds the education-cess part of a V5 return object from per-period Double amounts held on the
' class, turning each amount into a whole-number string row tagged with a period code.
' V5_getEduCessTakenAndUtilised is the entry point: it fills the opening balance, credit taken,
' credit utilized and closing balance parts by calling one builder per part, and
' V5_getCenvatCreditTaken in turn calls one builder per credit line. Each row builder reads
' m_ReturnUnitPeriod to emit six rows when it is Monthly and two rows otherwise, so that setting
' and the period amounts must be set before the entry point runs. Every builder in this file
' catches its own exceptions, shows a message box and returns whatever it had built so far, so a
' failure yields a partly filled result rather than an exception.
Option Strict On

Imports System.ComponentModel
<Serializable()>
Partial Public Class clsPartI32
    Implements INotifyPropertyChanged


    ''' <summary>
    ''' Fourteen amounts for the first period column, one for each line from I3_1 to I3_4; the
    ''' builders here read I3_ properties of the same names rather than these fields directly.
    ''' </summary>
    Dim m_I3_1_First As Double
    Dim m_I3_2_1_First As Double
    Dim m_I3_2_2_First As Double
    Dim m_I3_2_3_First As Double
    Dim m_I3_2_4_First As Double
    Dim m_I3_2_5_First As Double
    Dim m_I3_2_6_First As Double
    Dim m_I3_2_7_First As Double
    Dim m_I3_3_1_First As Double
    Dim m_I3_3_2_First As Double
    Dim m_I3_3_3_First As Double
    Dim m_I3_3_4_First As Double
    Dim m_I3_3_5_First As Double
    Dim m_I3_4_First As Double

    ''' <summary>
    ''' Second period column; in a monthly return it becomes the MayNov row, but in any other return
    ''' it is emitted under the JulJan duration.
    ''' </summary>
    Dim m_I3_1_Second As Double
    Dim m_I3_2_1_Second As Double
    Dim m_I3_2_2_Second As Double
    Dim m_I3_2_3_Second As Double
    Dim m_I3_2_4_Second As Double
    Dim m_I3_2_5_Second As Double
    Dim m_I3_2_6_Second As Double
    Dim m_I3_2_7_Second As Double
    Dim m_I3_3_1_Second As Double
    Dim m_I3_3_2_Second As Double
    Dim m_I3_3_3_Second As Double
    Dim m_I3_3_4_Second As Double
    Dim m_I3_3_5_Second As Double
    Dim m_I3_4_Second As Double

    ''' <summary>
    ''' Third period column, emitted as JunDec and read only when the return is Monthly.
    ''' </summary>
    Dim m_I3_1_Third As Double
    Dim m_I3_2_1_Third As Double
    Dim m_I3_2_2_Third As Double
    Dim m_I3_2_3_Third As Double
    Dim m_I3_2_4_Third As Double
    Dim m_I3_2_5_Third As Double
    Dim m_I3_2_6_Third As Double
    Dim m_I3_2_7_Third As Double
    Dim m_I3_3_1_Third As Double
    Dim m_I3_3_2_Third As Double
    Dim m_I3_3_3_Third As Double
    Dim m_I3_3_4_Third As Double
    Dim m_I3_3_5_Third As Double
    Dim m_I3_4_Third As Double

    ''' <summary>
    ''' Fourth period column, emitted as JulJan and read only in the monthly branch.
    ''' </summary>
    Dim m_I3_1_Fourth As Double
    Dim m_I3_2_1_Fourth As Double
    Dim m_I3_2_2_Fourth As Double
    Dim m_I3_2_3_Fourth As Double
    Dim m_I3_2_4_Fourth As Double
    Dim m_I3_2_5_Fourth As Double
    Dim m_I3_2_6_Fourth As Double
    Dim m_I3_2_7_Fourth As Double
    Dim m_I3_3_1_Fourth As Double
    Dim m_I3_3_2_Fourth As Double
    Dim m_I3_3_3_Fourth As Double
    Dim m_I3_3_4_Fourth As Double
    Dim m_I3_3_5_Fourth As Double
    Dim m_I3_4_Fourth As Double

    ''' <summary>
    ''' Fifth period column, emitted as AugFeb and read only in the monthly branch.
    ''' </summary>
    Dim m_I3_1_Fifth As Double
    Dim m_I3_2_1_Fifth As Double
    Dim m_I3_2_2_Fifth As Double
    Dim m_I3_2_3_Fifth As Double
    Dim m_I3_2_4_Fifth As Double
    Dim m_I3_2_5_Fifth As Double
    Dim m_I3_2_6_Fifth As Double
    Dim m_I3_2_7_Fifth As Double
    Dim m_I3_3_1_Fifth As Double
    Dim m_I3_3_2_Fifth As Double
    Dim m_I3_3_3_Fifth As Double
    Dim m_I3_3_4_Fifth As Double
    Dim m_I3_3_5_Fifth As Double
    Dim m_I3_4_Fifth As Double

    ''' <summary>
    ''' Sixth period column, emitted as SepMar and read only in the monthly branch.
    ''' </summary>
    Dim m_I3_1_Sixth As Double
    Dim m_I3_2_1_Sixth As Double
    Dim m_I3_2_2_Sixth As Double
    Dim m_I3_2_3_Sixth As Double
    Dim m_I3_2_4_Sixth As Double
    Dim m_I3_2_5_Sixth As Double
    Dim m_I3_2_6_Sixth As Double
    Dim m_I3_2_7_Sixth As Double
    Dim m_I3_3_1_Sixth As Double
    Dim m_I3_3_2_Sixth As Double
    Dim m_I3_3_3_Sixth As Double
    Dim m_I3_3_4_Sixth As Double
    Dim m_I3_3_5_Sixth As Double
    Dim m_I3_4_Sixth As Double

    Dim IsBusyInCalculating As Boolean
    Dim m_Changed As Boolean

    ''' <summary>
    ''' Validation results kept as clsValidateInfo items; a BindingList raises ListChanged on each
    ''' add or remove, so a control bound to it updates without a manual refresh.
    ''' </summary>
    Dim m_ErrorMessages As BindingList(Of clsValidateInfo)
    Dim m_WarningMessages As BindingList(Of clsValidateInfo)
    ''' <summary>
    ''' Required by INotifyPropertyChanged so that data-bound controls can subscribe to value
    ''' changes on this object.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Assembles the whole education-cess block; on any exception it still returns the object, with
    ''' only the parts that were assigned before the failure filled in.
    ''' </summary>
    Public Function V5_getEduCessTakenAndUtilised() As V5.CENVATCREDUCESS
        Dim xCENVATCREDUCESS As New V5.CENVATCREDUCESS
        Try
            With xCENVATCREDUCESS
                ' The four parts are filled in this order, so if the credit-taken builder throws,
                ' the opening balances are already set and the utilized and closing parts stay at
                ' their defaults.
                .EDUOPENINGBALANCES = V5_getOpeningBalance()
                .EDUCREDITTAKENON = V5_getCenvatCreditTaken()
                .EDUCREDITUTILIZED = V5_getCenvatCreditUtilized()
                .EDUCENVATCLOBALS = V5_getClosingBalance()
            End With
            Return xCENVATCREDUCESS
        Catch ex As Exception
            ' With a debugger attached, the message box adds the stack trace and offers OK and
            ' Cancel; the button pressed is ignored, so both branches continue to the same return.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                Environment.NewLine, _
                                "V5.getEduCessTakenAndUtilised ", _
                                ex.Message, _
                                ex.StackTrace),
                                "Dortaza easy to e-file ST3",
                                MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessTakenAndUtilised " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return xCENVATCREDUCESS
        End Try
    End Function

    ''' <summary>
    ''' Returns the opening-balance rows, one per period column, with each amount rounded to a whole
    ''' number.
    ''' </summary>
    Private Function V5_getOpeningBalance() As V5.T_GENERAL_DATA_TWO()
        Dim xlist As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim xOpeningBalanceCenvatCreditRowAprOct As V5.T_GENERAL_DATA_TWO = Nothing

            ' Monthly returns need six rows, AprOct through SepMar, read from the First to Sixth
            ' amounts; any other period value yields only two rows, AprOct and JulJan.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' The AprOct row is declared before the branch because both branches build it from
                ' I3_1_First.
                xOpeningBalanceCenvatCreditRowAprOct = New V5.T_GENERAL_DATA_TWO
                With xOpeningBalanceCenvatCreditRowAprOct
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 rounds to zero decimals and omits group separators, so 1234.56 becomes
                    ' "1235" and 0 becomes "0".
                    .Value = Me.I3_1_First.ToString("F0")
                End With
                xlist.Add(xOpeningBalanceCenvatCreditRowAprOct)

                Dim xOpeningBalanceCenvatCreditRowMayNov As New V5.T_GENERAL_DATA_TWO
                With xOpeningBalanceCenvatCreditRowMayNov
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Second.ToString("F0")
                End With
                xlist.Add(xOpeningBalanceCenvatCreditRowMayNov)

                Dim xOpeningBalanceCenvatCreditRowJunDec As New V5.T_GENERAL_DATA_TWO
                With xOpeningBalanceCenvatCreditRowJunDec
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Third.ToString("F0")
                End With
                xlist.Add(xOpeningBalanceCenvatCreditRowJunDec)

                Dim xOpeningBalanceCenvatCreditRowJulJan As New V5.T_GENERAL_DATA_TWO
                With xOpeningBalanceCenvatCreditRowJulJan
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Fourth.ToString("F0")
                End With
                xlist.Add(xOpeningBalanceCenvatCreditRowJulJan)

                Dim xOpeningBalanceCenvatCreditRowAugFeb As New V5.T_GENERAL_DATA_TWO
                With xOpeningBalanceCenvatCreditRowAugFeb
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Fifth.ToString("F0")
                End With
                xlist.Add(xOpeningBalanceCenvatCreditRowAugFeb)

                Dim xOpeningBalanceCenvatCreditRowSepMar As New V5.T_GENERAL_DATA_TWO
                With xOpeningBalanceCenvatCreditRowSepMar
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Sixth.ToString("F0")
                End With
                xlist.Add(xOpeningBalanceCenvatCreditRowSepMar)

            Else

                ' Non-monthly case: two rows only, so the Third to Sixth amounts are not read at
                ' all.
                xOpeningBalanceCenvatCreditRowAprOct = New V5.T_GENERAL_DATA_TWO
                With xOpeningBalanceCenvatCreditRowAprOct
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_First.ToString("F0")
                End With
                xlist.Add(xOpeningBalanceCenvatCreditRowAprOct)

                ' The second amount is labelled JulJan here, whereas the monthly branch labels the
                ' same amount MayNov; changing one branch alone would shift values between period
                ' columns.
                Dim xOpeningBalanceCenvatCreditRowJulJan As New V5.T_GENERAL_DATA_TWO
                With xOpeningBalanceCenvatCreditRowJulJan
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Second.ToString("F0")
                End With
                xlist.Add(xOpeningBalanceCenvatCreditRowJulJan)

            End If

            ' The rows come out in the order they were added, which is the period order of the
            ' return: AprOct first, then the later columns.
            Return xlist.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                Environment.NewLine, _
                                "V5.getOpeningBalance ", _
                                ex.Message, _
                                ex.StackTrace),
                                "Dortaza easy to e-file ST3",
                                MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getOpeningBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A partial list is returned on failure; for example, an exception while building the
            ' fourth monthly row leaves an array of three rows.
            Return xlist.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Groups the credit-taken lines by calling one builder per line: inputs, capital goods, direct
    ''' input services, input service distributor, inter-unit transfers, other credit, the free-text
    ''' specifications and the total.
    ''' </summary>
    Private Function V5_getCenvatCreditTaken() As V5.EDUCREDITTAKENON
        Dim xEDUCREDITTAKENON As New V5.EDUCREDITTAKENON
        Try
            With xEDUCREDITTAKENON
                .EDUINPUTS = V5_getInputs()
                .EDUCAPITALGOODS = V5_getCapitalGoods()
                .EDUDIRECTINPUTSERVICESRECDS = V5_getDirectInputServices()
                .EDUINPUTSERVICEDISTRIBUTORRECDS = V5_getInputServiceDistributor()
                .EDULTUINTERUNITTRANSFERS = V5_getPaymentLtuInterUnitTransfer()
                .EDUCREDITTAKENOTHERS = V5_getOtherCreditTaken()
                ' PLEASESPECIFYS holds the descriptive entries that accompany the other
                ' credit-taken amount, so it is built right after that amount.
                .PLEASESPECIFYS = V5_getTakenSpecifys()
                ' The total is filled last, after every individual line has been built; if any
                ' earlier builder throws, the total is never assigned.
                .EDUTOTALS = V5_getTotalCreditTaken()
            End With
            Return xEDUCREDITTAKENON
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                Environment.NewLine, _
                                "V5.getCenvatCreditTaken ", _
                                ex.Message, _
                                ex.StackTrace),
                                "Dortaza easy to e-file ST3",
                                MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getCenvatCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The same partly filled object is returned after the message, so the caller cannot
            ' tell from the result alone that a failure happened.
            Return xEDUCREDITTAKENON
        End Try
    End Function
    ''' <summary>
    ''' Builds the inputs rows from the I3_2_1 amounts, using the same period layout as the opening
    ''' balance.
    ''' </summary>
    Private Function V5_getInputs() As V5.T_GENERAL_DATA_TWO()
        Dim xlist As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim xInputsRowAprOct As V5.T_GENERAL_DATA_TWO = Nothing
            ' For example, a monthly return with I3_2_1_First = 500.4 and all other amounts 0
            ' gives six rows: AprOct "500" and five rows of "0".
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                xInputsRowAprOct = New V5.T_GENERAL_DATA_TWO
                With xInputsRowAprOct
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    ' On every row, Duration is marked as present and Description as absent; only
                    ' Duration and Value carry data.
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_First.ToString("F0")
                End With
                xlist.Add(xInputsRowAprOct)

                Dim xInputsRowMayNov As New V5.T_GENERAL_DATA_TWO
                With xInputsRowMayNov
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Second.ToString("F0")
                End With
                xlist.Add(xInputsRowMayNov)

                Dim xInputsRowJunDec As New V5.T_GENERAL_DATA_TWO
                With xInputsRowJunDec
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Third.ToString("F0")
                End With
                xlist.Add(xInputsRowJunDec)

                Dim xInputsRowJulJan As New V5.T_GENERAL_DATA_TWO
                With xInputsRowJulJan
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Fourth.ToString("F0")
                End With
                xlist.Add(xInputsRowJulJan)

                Dim xInputsRowAugFeb As New V5.T_GENERAL_DATA_TWO
                With xInputsRowAugFeb
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Fifth.ToString("F0")
                End With
                xlist.Add(xInputsRowAugFeb)

                Dim xInputsRowSepMar As New V5.T_GENERAL_DATA_TWO
                With xInputsRowSepMar
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Sixth.ToString("F0")
                End With
                xlist.Add(xInputsRowSepMar)

            Else

                ' Non-monthly: two rows built from I3_2_1_First and I3_2_1_Second, tagged AprOct
                ' and JulJan.
                xInputsRowAprOct = New V5.T_GENERAL_DATA_TWO
                With xInputsRowAprOct
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_First.ToString("F0")
                End With
                xlist.Add(xInputsRowAprOct)

                ' As in the opening balance, the second amount goes under JulJan here, so a
                ' maintainer adding a period type must keep this mapping in step with the other
                ' builders.
                Dim xInputsRowJulJan As New V5.T_GENERAL_DATA_TWO
                With xInputsRowJulJan
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Second.ToString("F0")
                End With
                xlist.Add(xInputsRowJulJan)

            End If

            ' A normal return gives six rows for Monthly and two otherwise; the caller assigns the
            ' array to EDUINPUTS without checking its length.
            Return xlist.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                Environment.NewLine, _
                                "V5.getInputs ", _
                                ex.Message, _
                                ex.StackTrace),
                                "Dortaza easy to e-file ST3",
                                MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getInputs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After an exception, any rows already added are still returned, so the array can have
            ' fewer than two or six entries.
            Return xlist.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the capital-goods rows from the I3_2_2 amounts, following the same branch and period
    ''' mapping as the inputs builder.
    ''' </summary>
    Private Function V5_getCapitalGoods() As V5.T_GENERAL_DATA_TWO()
        Dim xlist As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim xCapitalGoodsRowAprOct As V5.T_GENERAL_DATA_TWO = Nothing

            ' The Monthly test is made again in each builder rather than once, so all builders
            ' read m_ReturnUnitPeriod at call time and must see the same value during one build.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                xCapitalGoodsRowAprOct = New V5.T_GENERAL_DATA_TWO
                With xCapitalGoodsRowAprOct
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_First.ToString("F0")
                End With
                xlist.Add(xCapitalGoodsRowAprOct)

                Dim xCapitalGoodsRowMayNov As New V5.T_GENERAL_DATA_TWO
                With xCapitalGoodsRowMayNov
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Second.ToString("F0")
                End With
                xlist.Add(xCapitalGoodsRowMayNov)

                Dim xCapitalGoodsRowJunDec As New V5.T_GENERAL_DATA_TWO
                With xCapitalGoodsRowJunDec
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Third.ToString("F0")
                End With
                xlist.Add(xCapitalGoodsRowJunDec)

                Dim xCapitalGoodsRowJulJan As New V5.T_GENERAL_DATA_TWO
                With xCapitalGoodsRowJulJan
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Fourth.ToString("F0")
                End With
                xlist.Add(xCapitalGoodsRowJulJan)

                Dim xCapitalGoodsRowAugFeb As New V5.T_GENERAL_DATA_TWO
                With xCapitalGoodsRowAugFeb
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Fifth.ToString("F0")
                End With
                xlist.Add(xCapitalGoodsRowAugFeb)

                Dim xCapitalGoodsRowSepMar As New V5.T_GENERAL_DATA_TWO
                With xCapitalGoodsRowSepMar
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The sixth amount is read only in this monthly path; in a non-monthly return,
                    ' a nonzero I3_2_2_Sixth is never written out.
                    .Value = Me.I3_2_2_Sixth.ToString("F0")
                End With
                xlist.Add(xCapitalGoodsRowSepMar)
            Else

                ' Non-monthly: the AprOct row again takes the First amount, while the JulJan row
                ' below takes the Second.
                xCapitalGoodsRowAprOct = New V5.T_GENERAL_DATA_TWO
                With xCapitalGoodsRowAprOct
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_First.ToString("F0")
                End With
                xlist.Add(xCapitalGoodsRowAprOct)

                Dim xCapitalGoodsRowJulJan As New V5.T_GENERAL_DATA_TWO
                With xCapitalGoodsRowJulJan
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Second.ToString("F0")
                End With
                xlist.Add(xCapitalGoodsRowJulJan)

            End If

            ' The rows are returned in the order AprOct, then the later columns, matching the
            ' other builders so that rows of the same period stay aligned across lines.
            Return xlist.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                Environment.NewLine, _
                                "V5.getCapitalGoods ", _
                                ex.Message, _
                                ex.StackTrace),
                                "Dortaza easy to e-file ST3",
                                MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getCapitalGoods " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As with the other builders, the error path returns whatever rows were built before
            ' the exception.
            Return xlist.ToArray
        End Try
    End Function
End Class
