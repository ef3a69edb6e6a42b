' Turns this class's stored per-period amounts into arrays of duration-tagged entries for the V5
' and V4 schema object models, and places those arrays in the V4 education cess credit object.
' Every array builder here checks m_ReturnUnitPeriod. Monthly produces six entries, AprOct through
' SepMar, taken from the First to Sixth fields of one amount group. Any other setting produces two
' entries, AprOct and JulJan, taken from First and Second. V4_getEduCessTakenAndUtilised drives
' the V4 side by calling its section builders in order. Exceptions are shown in a message box and
' never propagate, so callers get whatever was built before the failure.
Partial Public Class clsPartI32

#Region "V5 Tax details"
    ''' <summary>
    ''' Builds the V5 other-credit-utilised rows from the I3_3_4 amount group. The list is created
    ''' before the Try so the handler can still return the rows added before a failure.
    ''' </summary>
    Private Function V5_getOtherCreditUtilized() As V5.T_GENERAL_DATA_TWO()
        ' Other : SERTAX Credit Utilised (Taken not utilised in previous periods)
        '   selected period - Select the period ending date month as a second month
        '   Date range xx to xx ( to be disabled 
        '       - Select the period ending date month as the fourth month
        ' Applicable, if you have filed 3.3.4 & 3.3.5
        ' If you have taken Ref 3.3.4 mention Amount against all the months.
        ' Finally these will not applicable if they do not have any opening balance, taken in current period and also not utilised
        Dim L_TGDT_Childs As New List(Of V5.T_GENERAL_DATA_TWO)

        ' Any exception in this block ends the build early. The Catch below returns the entries
        ' already added instead of rethrowing.
        Try
            '   day 01 - last day
            Dim _tTGDT As V5.T_GENERAL_DATA_TWO = Nothing

            ' Monthly returns get six entries in a fixed order: First to AprOct, Second to MayNov,
            ' Third to JunDec, Fourth to JulJan, Fifth to AugFeb and Sixth to SepMar. For example,
            ' if I3_3_4_Third holds 2500.6, the third entry carries JunDec and the Value "2501".
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                _tTGDT = New V5.T_GENERAL_DATA_TWO()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    ' XmlSerializer-style classes use a companion Specified flag to decide whether
                    ' an optional member is written. Without True here, Duration would be left out
                    ' of the output, and DescriptionSpecified False keeps Description out.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" writes the amount with no decimal places and no group separators, so
                    ' any fraction is rounded away: 1234.6 becomes "1235". Zero is still written,
                    ' as "0", and is never skipped.
                    .Value = Me.I3_3_4_First.ToString("F0")
                End With
                ' Entries are added in period order, and the returned array keeps that order.
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_TWO()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Second.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_TWO()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Third.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_TWO()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Fourth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_TWO()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Fifth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_TWO()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Sixth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)
            Else
                _tTGDT = New V5.T_GENERAL_DATA_TWO()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_4_First.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_TWO()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Second.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)
            End If

            ' On success the array always holds exactly six or exactly two entries, matching the
            ' branch taken.
            Return L_TGDT_Childs.ToArray()

        Catch ex As Exception
            ' With a debugger attached, the message adds the stack trace and offers OK/Cancel, but
            ' the button pressed is not read. Otherwise only the method tag and the exception
            ' message are shown.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getOtherCreditUtilized ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getOtherCreditUtilized " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Holds only the entries added before the exception, possibly none. A caller can
            ' therefore receive a shorter array than the period setting implies.
            Return L_TGDT_Childs.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the V5 total-credit-utilised rows from the I3_3_5 group, branching on the period the
    ''' same way as V5_getOtherCreditUtilized. The rows are T_GENERAL_DATA_FOUR entries, which only
    ''' have Duration, DurationSpecified and Value set here; no Description flag is touched.
    ''' </summary>
    Private Function V5_getTotalCreditUtilized() As V5.T_GENERAL_DATA_FOUR()
        ' Declared outside the Try so the Catch can return the partial list.
        Dim L_TGDT_Childs As New List(Of V5.T_GENERAL_DATA_FOUR)

        Try
            '   day 01 - last day
            Dim _tTGDT As V5.T_GENERAL_DATA_FOUR = Nothing

            ' Monthly maps I3_3_5_First through I3_3_5_Sixth in order onto AprOct through SepMar.
            ' For example, I3_3_5_Fourth becomes the JulJan entry.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.I3_3_5_First.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = Me.I3_3_5_Second.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = Me.I3_3_5_Third.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = Me.I3_3_5_Fourth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = Me.I3_3_5_Fifth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = Me.I3_3_5_Sixth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)
            Else
                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.I3_3_5_First.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = Me.I3_3_5_Second.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)
            End If

            Return L_TGDT_Childs.ToArray()

        Catch ex As Exception
            If Debugger.IsAttached Then
                ' The same debugger-dependent reporting as V5_getOtherCreditUtilized, tagged with
                ' this method's name.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTotalCreditUtilized ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTotalCreditUtilized " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns only the entries added before the exception, as the other builders do.
            Return L_TGDT_Childs.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the V5 closing-balance rows from the I3_4 group, using T_GENERAL_DATA_FOUR and the
    ''' same period mapping as V5_getTotalCreditUtilized. The method does no arithmetic and only
    ''' copies the stored values.
    ''' </summary>
    Private Function V5_getClosingBalance() As V5.T_GENERAL_DATA_FOUR()
        Dim L_TGDT_Childs As New List(Of V5.T_GENERAL_DATA_FOUR)

        Try
            '   day 01 - last day
            Dim _tTGDT As V5.T_GENERAL_DATA_FOUR = Nothing

            ' Monthly maps I3_4_First through I3_4_Sixth in order onto AprOct through SepMar. If
            ' I3_4_Sixth is 0, the SepMar entry is still emitted with Value "0".
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.I3_4_First.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = Me.I3_4_Second.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = Me.I3_4_Third.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = Me.I3_4_Fourth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = Me.I3_4_Fifth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = Me.I3_4_Sixth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)
            Else
                ' Non-monthly closing balances use only I3_4_First for AprOct and I3_4_Second for
                ' JulJan.
                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.I3_4_First.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V5.T_GENERAL_DATA_FOUR()
                With _tTGDT
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = Me.I3_4_Second.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)
            End If

            Return L_TGDT_Childs.ToArray()

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getClosingBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getClosingBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return L_TGDT_Childs.ToArray()
        End Try
    End Function

#End Region

#Region "V4 Tax details"
    ''' <summary>
    ''' Public entry for the V4 education cess section. It fills the four parts of a CENVATCREDUCESS
    ''' in order: opening balance, credit taken, credit utilised, closing balance. If a call throws,
    ''' the properties after it keep their defaults and the partly filled object is still returned.
    ''' </summary>
    Public Function V4_getEduCessTakenAndUtilised() As V4.CENVATCREDUCESS
        Dim L_Object As New V4.CENVATCREDUCESS
        Try
            With L_Object
                .EDUOPENINGBALANCES = V4_getOpeningBalance()
                .EDUCREDITTAKENON = V4_getCenvatCreditTaken()
                .EDUCREDITUTILIZED = V4_getCenvatCreditUtilized()
                .EDUCENVATCLOBALS = V4_getClosingBalance()
            End With

            Return L_Object
        Catch ex As Exception
            ' Unlike the V5 handlers, this one has no debugger branch. It reports under the fixed
            ' "eMsg" caption with the tag getCenvatTakenAndUtilised.
            MessageBox.Show("getCenvatTakenAndUtilised " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return L_Object
        End Try
    End Function

    ''' <summary>
    ''' Builds the V4 opening-balance rows from the I3_1 group. No balance is derived here: the
    ''' values already stored in I3_1_First and the fields after it are copied out as they are,
    ''' whatever process filled them.
    ''' </summary>
    Private Function V4_getOpeningBalance() As V4.T_GENERAL_DATA_TWO()
        '3.1
        'Enable fields for few scenario's (3.1)
        'If you have filed Ref 8.1 enable opening balance then allow UI enable to enter the amount Cenvat credit taken during the current period BUT opening balance mention as zeros
        'If you have filed Opening column figures for Ref 8.1 then opening balances from those figures is flows to Ref 3.1
        'If you have closing column figures for Ref 8.1, then closing month figures flows to Ref 3.1 Opening Balance
        ' Selected period -Mon1, Mon2,Mon3 - Disabled
        ' But if the period is 3, then all these disable.

        'Details of Education Cess to be furnished at 3.3, if only it is indicated in the Annexure IV, Ref. 9.1 to 9.3.
        'Adjust the figures of outstanding credit of Education Cess remained unutilised at the end of the previous period in Ref. 3.1.

        'Details of Sec&HEcess to be furnished at 3.3, if only it is indicated in the Annexure IV, Ref. 9.1 to 9.3.
        '(Adjust the figures of outstanding credit of Education Cess remained unutilised at the end of the previous period in Ref. 3.1.)

        'For Dont have any date, first month:
        ' Opening balance from previous column will be shown
        '   Autofilled figures from F8 , if not applicable for eCess
        '   From 01-04-2015 , if eCess values are available from F8
        'Opening balance will come from ECess which are shown at F8 as Closing balance for each Month

        Dim L_TGDT_Childs As New List(Of V4.T_GENERAL_DATA_TWO)
        ' Any failure is caught below and yields the entries built so far.
        Try
            '   day 01 - last day
            Dim _tTGDT As V4.T_GENERAL_DATA_TWO = Nothing

            ' Monthly maps I3_1_First through I3_1_Sixth onto AprOct, MayNov, JunDec, JulJan,
            ' AugFeb and SepMar, each with Description suppressed.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_First.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Second.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Third.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Fourth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Fifth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Sixth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)
            Else
                ' Non-monthly uses only I3_1_First for AprOct and I3_1_Second for JulJan. The
                ' other four fields are ignored even if they hold amounts.
                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_First.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_1_Second.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)
            End If

            Return L_TGDT_Childs.ToArray()
        Catch ex As Exception
            ' Reports with the getOpeningBalance tag and returns the partial list instead of
            ' rethrowing.
            MessageBox.Show("getOpeningBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return L_TGDT_Childs.ToArray()
        End Try
    End Function
    ''' <summary>
    ''' Assembles the V4 credit-taken block by calling eight section builders, one per property, and
    ''' assigning each result directly. PLEASESPECIFYS and EDUTOTALS come from their own builders,
    ''' so the totals are not summed from the other six arrays here. If any call throws, the later
    ''' properties stay unset.
    ''' </summary>
    Private Function V4_getCenvatCreditTaken() As V4.EDUCREDITTAKENON
        Dim L_Object As New V4.EDUCREDITTAKENON
        Try
            With L_Object
                .EDUINPUTS = V4_getInputs()
                .EDUCAPITALGOODS = V4_getCapitalGoods()
                .EDUDIRECTINPUTSERVICESRECDS = V4_getDirectInputServices()
                .EDUINPUTSERVICEDISTRIBUTORRECDS = V4_getInputServiceDistributor()
                .EDULTUINTERUNITTRANSFERS = V4_getPaymentLtuInterUnitTransfer()
                .EDUCREDITTAKENOTHERS = V4_getOtherCreditTaken()
                .PLEASESPECIFYS = V4_getTakenSpecifys()
                .EDUTOTALS = V4_getTotalCreditTaken()
            End With

            Return L_Object
        Catch ex As Exception
            ' The partly filled object is returned, so V4_getEduCessTakenAndUtilised still
            ' receives a non-Nothing EDUCREDITTAKENON.
            MessageBox.Show("getCenvatCreditTaken " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return L_Object
        End Try
    End Function
    ''' <summary>
    ''' Builds the V4 inputs rows from the I3_2_1 group with the same mapping: six monthly entries,
    ''' or two for any other period setting.
    ''' </summary>
    Private Function V4_getInputs() As V4.T_GENERAL_DATA_TWO()
        Dim L_TGDT_Childs As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim _tTGDT As V4.T_GENERAL_DATA_TWO = Nothing

            ' Monthly example: if I3_2_1_Second holds 750, the second entry is MayNov with Value
            ' "750".
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_First.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Second.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Third.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Fourth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Fifth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Sixth.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)
            Else
                ' Non-monthly uses I3_2_1_First for AprOct and I3_2_1_Second for JulJan.
                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_First.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)

                _tTGDT = New V4.T_GENERAL_DATA_TWO
                With _tTGDT
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_1_Second.ToString("F0")
                End With
                L_TGDT_Childs.Add(_tTGDT)
            End If

            ' On success the array length is six or two, matching the branch.
            Return L_TGDT_Childs.ToArray()
        Catch ex As Exception
            ' Reports with the getInputs tag and returns only the entries added before the
            ' failure.
            MessageBox.Show("getInputs " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return L_TGDT_Childs.ToArray()
        End Try
    End Function
#End Region
End Class
