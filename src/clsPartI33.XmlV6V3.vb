' Builds the period-by-period rows of a return's credit section from numeric values on this
' object, turning each value into a whole-number string tagged with a six-month period code. The
' V6 functions fill V6 types with up to six periods. The Ver3 functions fill ST3V3 types and are
' assembled top-down: getSHECessTakenAndUtilised_Ver3 calls the opening-balance, credit-taken,
' credit-utilised and closing-balance builders, and those call one builder per row. Every row
' builder reads m_ReturnUnitPeriod, and its value at call time decides between a monthly layout
' with several period rows and a shorter layout. Row-building code runs inside Try blocks that
' show a message box and return whatever was built so far, so a bad value gives a short or empty
' array rather than stopping the assembly.
Partial Public Class clsPartI33
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "  Version 6.6  "
    ''' <summary>
    ''' Returns the V6 total-credit-utilised rows from the I3_3_5 values. In the monthly layout
    ''' there are six rows, AprOct through SepMar, fed by First through Sixth in that order.
    ''' Otherwise there are two rows: AprOct from First and JulJan from Second. Rows are added in
    ''' period order, so the array keeps that order.
    ''' </summary>
    Friend Function V6_getTotalCreditUtilized() As V6.T_GENERAL_DATA_FOUR()
        ' Declared before the Try so the Catch can still return the rows already added.
        Dim li_T_GENERAL_DATA_FOUR As New List(Of V6.T_GENERAL_DATA_FOUR)

        Try

            ' One variable is reused, but every block assigns a New instance before filling it.
            ' Without that, the list would hold the same reference several times, and every entry
            ' would show the last block's values.
            Dim T_GENERAL_DATA_FOUR As V6.T_GENERAL_DATA_FOUR = Nothing

            ' Any value other than Monthly falls to the two-row layout in the Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' F0 rounds to a whole number with no group separators, so 2345.67 becomes
                    ' "2346" and -12.3 becomes "-12".
                    .Value = I3_3_5_First.ToString("F0")
                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)

                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    ' In the monthly layout Second feeds MayNov. In the Else layout below, the
                    ' same Second value feeds JulJan instead, so a change to one branch's mapping
                    ' does not carry over to the other.
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_3_5_Second.ToString("F0")

                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)

                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_3_5_Third.ToString("F0")

                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)

                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_5_Fourth.ToString("F0")

                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)


                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_3_5_Fifth.ToString("F0")
                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)


                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_3_5_Sixth.ToString("F0")

                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)

            Else

                ' Two rows only: First as AprOct and Second as JulJan. Third to Sixth are not read
                ' on this path.
                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_3_5_First.ToString("F0")
                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)

                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_5_Second.ToString("F0")

                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)

            End If

            Return li_T_GENERAL_DATA_FOUR.ToArray
        Catch ex As Exception
            ' Under a debugger the message also carries the stack trace; otherwise only the method
            ' label and exception text are shown. Either way the function then returns normally
            ' instead of rethrowing.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTotalCreditUtilized ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTotalCreditUtilized " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows added before the failure. For example, if the fourth value threw,
            ' three rows come back; if the first did, the array is empty.
            Return li_T_GENERAL_DATA_FOUR.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Uses the same layout and period mapping as V6_getTotalCreditUtilized but reads the I3_4
    ''' values: six rows in the monthly layout, two otherwise.
    ''' </summary>
    Friend Function V6_getClosingBalance() As V6.T_GENERAL_DATA_FOUR()
        Dim li_T_GENERAL_DATA_FOUR As New List(Of V6.T_GENERAL_DATA_FOUR)

        Try

            Dim T_GENERAL_DATA_FOUR As V6.T_GENERAL_DATA_FOUR = Nothing

            ' Uses the same test as V6_getTotalCreditUtilized, so for a given m_ReturnUnitPeriod
            ' both return the same count of rows, six or two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_4_First.ToString("F0")
                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)

                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True

                    .Value = I3_4_Second.ToString("F0")

                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)

                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_4_Third.ToString("F0")

                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)

                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Fourth.ToString("F0")

                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)


                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_4_Fifth.ToString("F0")

                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)


                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_4_Sixth.ToString("F0")

                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)

            Else

                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_4_First.ToString("F0")
                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)

                T_GENERAL_DATA_FOUR = New V6.T_GENERAL_DATA_FOUR
                With T_GENERAL_DATA_FOUR
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    ' As in the other V6 function, Second maps to JulJan outside the monthly
                    ' layout, not to MayNov.
                    .Value = I3_4_Second.ToString("F0")

                End With
                li_T_GENERAL_DATA_FOUR.Add(T_GENERAL_DATA_FOUR)
            End If


            Return li_T_GENERAL_DATA_FOUR.ToArray
        Catch ex As Exception
            ' Same error handling as V6_getTotalCreditUtilized, labelled with this method's name
            ' so the message shows which section failed.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getClosingBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getClosingBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return li_T_GENERAL_DATA_FOUR.ToArray()
        End Try
    End Function

#End Region

#Region " Version 1.7 "

    ''' <summary>
    ''' Assembles the top-level Ver3 credit object from four sub-builders: opening balances, credit
    ''' taken, credit utilised and closing balances. The object is created before the Try. If an
    ''' assignment throws, the caller still gets the object, with the parts assigned so far filled
    ''' and the rest left as the type's constructor sets them.
    ''' </summary>
    Public Function getSHECessTakenAndUtilised_Ver3() As ST3V3.CENVATCRSHEEDUCESS
        '  Part I,EDUCATIONAL CESS TAKEN AND UTILISEDSection 2.x required
        Dim CENVATCRSHEEDUCESS As New ST3V3.CENVATCRSHEEDUCESS
        Try
            With CENVATCRSHEEDUCESS
                ' The four calls do not use each other's results; their order only decides the
                ' order in which any error messages appear.
                .SHECOPENINGBALANCES = getOpeningBalance_Ver3()
                .SHECCREDITTAKENON = getCenvatCreditTaken_Ver3() 'Request Version 1.7 
                .SHECCREDITUTILIZED = getCenvatCreditUtilized_Ver3()
                .SHECCENVATCLOBALS = getClosingBalance_Ver3()
            End With

            Return CENVATCRSHEEDUCESS
        Catch ex As Exception
            ' Shows a plain informational message with no stack trace, unlike the debugger branch
            ' of the V6 functions.
            MessageBox.Show("getSHECessTakenAndUtilised_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return CENVATCRSHEEDUCESS
        End Try
    End Function

#End Region

#Region " Version 1.7 "

    ''' <summary>
    ''' Builds opening-balance rows from the I3_1 values. In the monthly layout, Fourth, Fifth and
    ''' Sixth become JulJan, AugFeb and SepMar rows; otherwise there is one JulJan row from Second.
    ''' First and Third are never read. Example: Fourth = 1500.4, Fifth = 0 and Sixth = 812.9 give
    ''' monthly values "1500", "0" and "813".
    ''' </summary>
    Public Function getOpeningBalance_Ver3() As EvsaTia.ST3V3.T_GENERAL_DATA_TWO()
        '  Part I,EDUCATIONAL CESS TAKEN AND UTILISEDSection 2.2
        Dim lisST3V3_T_GENERAL_DATA_TWO As New List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim ST3V3_T_GENERAL_DATA_TWO As EvsaTia.ST3V3.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    ' Every T_GENERAL_DATA_TWO row in this region sets DescriptionSpecified to
                    ' False and assigns no Description, so only the period and value are filled.
                    .DescriptionSpecified = False
                    .Value = I3_1_Fourth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Fifth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Sixth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)
            Else
                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)
            End If

            Return lisST3V3_T_GENERAL_DATA_TWO.ToArray
        Catch ex As Exception
            ' Returns the rows built so far, from zero to three depending on which value threw.
            MessageBox.Show("getOpeningBalance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lisST3V3_T_GENERAL_DATA_TWO.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Assembles the credit-taken part from one sub-builder per row of the section, plus the
    ''' free-text specify rows. Like getSHECessTakenAndUtilised_Ver3, it returns the object even
    ''' after an exception, with only the fields set before the failure filled.
    ''' </summary>
    Public Function getCenvatCreditTaken_Ver3() As EvsaTia.ST3V3.SHECCREDITTAKENON
        '  Part I, 3.Education Cess on Input Services 3.1EDUCATION CESS TAKEN ON,INPUTS,CAPITAL GOODSDIRECT INPUTS SERVICES  required
        '  Part I, 3.Education Cess on Input Services 3.2EDUCATION CESS TAKEN ON,INPUT SERVICE AS RECEIVED BY AN INPUT SERVICE DISTRIBUTOR
        '  Part I, 3.Education Cess on Input Services 3.3EDUCATION CESS TAKEN ON IMPORT OF SERVICES UNDER REVERSE CHARGE METHOD only
        Dim CENVATCRSHE As New EvsaTia.ST3V3.SHECCREDITTAKENON
        Try
            With CENVATCRSHE
                .SHECINPUTS = getInputs_Ver3()
                .SHECCAPITALGOODS = getCapitalGoods_Ver3()
                .SHECDIRECTINPUTSERVICESRECDS = getDirectInputServices_Ver3()
                .SHECINPUTSERVICEDISTRIBUTORRECDS = getInputServiceDistributor_Ver3()
                ' These two delegate to getRows_Ver3 instead of spelling out rows like the four
                ' above, but the rows they produce have the same fields and period mapping.
                .SHECLTUINTERUNITTRANSFERS = getPaymentLtuInterUnitTransfer_Ver3()
                .SHECCREDITTAKENOTHERS = getOtherCreditTaken_Ver3()
                ' Gives one JulJan row from OtherCreditTakenDetails, whatever m_ReturnUnitPeriod
                ' is.
                .PLEASESPECIFYS = getTakenSpecifys_Ver3()
                ' The total uses T_GENERAL_DATA_FOUR rows, which are built without the
                ' DescriptionSpecified flag set on the other rows here.
                .SHECTOTALS = getTotalCreditTaken_Ver3()
            End With
            Return CENVATCRSHE
        Catch ex As Exception
            MessageBox.Show("getCenvatCreditTaken_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return CENVATCRSHE
        End Try
    End Function

    ''' <summary>
    ''' Builds rows from the I3_2_1 values in the Ver3 layout. The same code shape recurs in the
    ''' next three functions with I3_2_2, I3_2_3 and I3_2_4.
    ''' </summary>
    Public Function getInputs_Ver3() As EvsaTia.ST3V3.T_GENERAL_DATA_TWO()
        Dim lisST3V3_T_GENERAL_DATA_TWO As New List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim ST3V3_T_GENERAL_DATA_TWO As EvsaTia.ST3V3.T_GENERAL_DATA_TWO = Nothing

            ' Monthly: Fourth, Fifth and Sixth become JulJan, AugFeb and SepMar. For example,
            ' Fifth = 250.2 becomes an AugFeb row with Value "250".
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Fourth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Fifth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Sixth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

            Else
                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Second.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)
            End If
            Return lisST3V3_T_GENERAL_DATA_TWO.ToArray
        Catch ex As Exception
            ' Returns any rows added before the exception, so the array can be shorter than the
            ' chosen layout.
            MessageBox.Show("getInputs_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lisST3V3_T_GENERAL_DATA_TWO.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds rows from the I3_2_2 values for SHECCAPITALGOODS, with the same layout as
    ''' getInputs_Ver3.
    ''' </summary>
    Public Function getCapitalGoods_Ver3() As EvsaTia.ST3V3.T_GENERAL_DATA_TWO()
        Dim lisST3V3_T_GENERAL_DATA_TWO As New List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim ST3V3_T_GENERAL_DATA_TWO As EvsaTia.ST3V3.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Fourth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Fifth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Sixth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

            Else
                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Second.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)
            End If

            Return lisST3V3_T_GENERAL_DATA_TWO.ToArray
        Catch ex As Exception
            MessageBox.Show("getCapitalGoods_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lisST3V3_T_GENERAL_DATA_TWO.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds rows from the I3_2_3 values for SHECDIRECTINPUTSERVICESRECDS, with the same layout as
    ''' getInputs_Ver3.
    ''' </summary>
    Public Function getDirectInputServices_Ver3() As EvsaTia.ST3V3.T_GENERAL_DATA_TWO()
        Dim lisST3V3_T_GENERAL_DATA_TWO As New List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim ST3V3_T_GENERAL_DATA_TWO As EvsaTia.ST3V3.T_GENERAL_DATA_TWO = Nothing



            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Fourth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Fifth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Sixth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

            Else
                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Second.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)
            End If

            Return lisST3V3_T_GENERAL_DATA_TWO.ToArray
        Catch ex As Exception
            MessageBox.Show("getDirectInputServices_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lisST3V3_T_GENERAL_DATA_TWO.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds rows from the I3_2_4 values for SHECINPUTSERVICEDISTRIBUTORRECDS, with the same
    ''' layout as getInputs_Ver3.
    ''' </summary>
    Public Function getInputServiceDistributor_Ver3() As EvsaTia.ST3V3.T_GENERAL_DATA_TWO()
        Dim lisST3V3_T_GENERAL_DATA_TWO As New List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim ST3V3_T_GENERAL_DATA_TWO As EvsaTia.ST3V3.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Fourth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Fifth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Sixth.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)

            Else
                ST3V3_T_GENERAL_DATA_TWO = New EvsaTia.ST3V3.T_GENERAL_DATA_TWO
                With ST3V3_T_GENERAL_DATA_TWO
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_4_Second.ToString("F0")
                End With
                lisST3V3_T_GENERAL_DATA_TWO.Add(ST3V3_T_GENERAL_DATA_TWO)
            End If

            Return lisST3V3_T_GENERAL_DATA_TWO.ToArray
        Catch ex As Exception
            MessageBox.Show("getInputServiceDistributor_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lisST3V3_T_GENERAL_DATA_TWO.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Inter-unit transfer credit of a large taxpayer unit, from the I3_2_5 fields.
    ''' </summary>
    Public Function getPaymentLtuInterUnitTransfer_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' Passes its own name so a failure message from getRows_Ver3 names this row. The four
        ' values are positional, so swapping them would move amounts to the wrong periods.
        Return getRows_Ver3("getPaymentLtuInterUnitTransfer_Ver3", I3_2_5_Second, I3_2_5_Fourth, I3_2_5_Fifth, I3_2_5_Sixth)
    End Function

    ''' <summary>
    ''' Other credit taken, from the I3_2_6 fields.
    ''' </summary>
    Public Function getOtherCreditTaken_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Return getRows_Ver3("getOtherCreditTaken_Ver3", I3_2_6_Second, I3_2_6_Fourth, I3_2_6_Fifth, I3_2_6_Sixth)
    End Function

    ''' <summary>
    ''' Total credit taken, from the I3_2_7 fields.
    ''' </summary>
    Public Function getTotalCreditTaken_Ver3() As ST3V3.T_GENERAL_DATA_FOUR()
        ' Uses getTotalRows_Ver3 because the total field takes T_GENERAL_DATA_FOUR rows; the
        ' period mapping is the same as getRows_Ver3.
        Return getTotalRows_Ver3("getTotalCreditTaken_Ver3", I3_2_7_Second, I3_2_7_Fourth, I3_2_7_Fifth, I3_2_7_Sixth)
    End Function

    ''' <summary>
    ''' Credit utilised for SHE cess on goods and services, from the I3_3_1 fields.
    ''' </summary>
    Public Function getSHECessGoodsServicePayments_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' First of the rows placed in the credit-utilised part by getCenvatCreditUtilized_Ver3; it
        ' follows the same positional argument order as the other delegating builders.
        Return getRows_Ver3("getSHECessGoodsServicePayments_Ver3", I3_3_1_Second, I3_3_1_Fourth, I3_3_1_Fifth, I3_3_1_Sixth)
    End Function

    ''' <summary>
    ''' Credit utilised on inputs or capital goods removed as such, from the I3_3_2 fields.
    ''' </summary>
    Public Function getInputCapitalGoodsPayments_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Return getRows_Ver3("getInputCapitalGoodsPayments_Ver3", I3_3_2_Second, I3_3_2_Fourth, I3_3_2_Fifth, I3_3_2_Sixth)
    End Function

    ''' <summary>
    ''' Credit utilised for inter-unit transfer of a large taxpayer unit, from the I3_3_3 fields.
    ''' </summary>
    Public Function getInterUnitTransferLtu_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Return getRows_Ver3("getInterUnitTransferLtu_Ver3", I3_3_3_Second, I3_3_3_Fourth, I3_3_3_Fifth, I3_3_3_Sixth)
    End Function

    ''' <summary>
    ''' Other credit utilised, from the I3_3_4 fields.
    ''' </summary>
    Public Function getOtherCreditUtilized_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Return getRows_Ver3("getOtherCreditUtilized_Ver3", I3_3_4_Second, I3_3_4_Fourth, I3_3_4_Fifth, I3_3_4_Sixth)
    End Function

    ''' <summary>
    ''' Total credit utilised, from the I3_3_5 fields.
    ''' </summary>
    Public Function getTotalCreditUtilized_Ver3() As ST3V3.T_GENERAL_DATA_FOUR()
        ' Uses the same period order as the utilised builders above it, so for one setting, row i
        ' of each array refers to the same period.
        Return getTotalRows_Ver3("getTotalCreditUtilized_Ver3", I3_3_5_Second, I3_3_5_Fourth, I3_3_5_Fifth, I3_3_5_Sixth)
    End Function

    ''' <summary>
    ''' Closing balances, from the I3_4 fields.
    ''' </summary>
    Public Function getClosingBalance_Ver3() As ST3V3.T_GENERAL_DATA_FOUR()
        ' Called directly by getSHECessTakenAndUtilised_Ver3 for the closing balances. It reads
        ' the same I3_4 fields as V6_getClosingBalance, mapped to Ver3 periods, and skips First
        ' and Third.
        Return getTotalRows_Ver3("getClosingBalance_Ver3", I3_4_Second, I3_4_Fourth, I3_4_Fifth, I3_4_Sixth)
    End Function

    ''' <summary>
    ''' Wraps OtherCreditTakenDetails as a single JulJan row; the period setting does not change the
    ''' row count.
    ''' </summary>
    Public Function getTakenSpecifys_Ver3() As ST3V3.T_GENERAL_DATA_SPEC()
        Return getSpecifys_Ver3("getTakenSpecifys_Ver3", OtherCreditTakenDetails)
    End Function

    ''' <summary>
    ''' Same as getTakenSpecifys_Ver3 but reads OtherCreditUtilizedDetails; the result goes to the
    ''' utilised part's PLEASESPECIFYS field.
    ''' </summary>
    Public Function getUtilizedSpecifys_Ver3() As ST3V3.T_GENERAL_DATA_SPEC()
        Return getSpecifys_Ver3("getUtilizedSpecifys_Ver3", OtherCreditUtilizedDetails)
    End Function

    ''' <summary>
    ''' Fills the credit-utilised breakdown in the same order as V5_getCenvatCreditUtilized.
    ''' </summary>
    Public Function getCenvatCreditUtilized_Ver3() As ST3V3.SHECCREDITUTILIZED
        ' Created before the Try, so a failed assignment leaves later fields unset but the object
        ' is still returned.
        Dim SHECCREDITUTILIZED As New ST3V3.SHECCREDITUTILIZED
        Try
            With SHECCREDITUTILIZED
                ' Exceptions thrown inside getRows_Ver3, getTotalRows_Ver3 and getSpecifys_Ver3
                ' are caught there. A failing row therefore shows its own message and yields a
                ' short or empty array without skipping the remaining assignments.
                .PYMNTSHECCESSGOODSSERVICES = getSHECessGoodsServicePayments_Ver3()
                .SHECIPCAPITALGOODSREMCLEARANCES = getInputCapitalGoodsPayments_Ver3()
                .SHECINTERUNITTRANSFERLTUS = getInterUnitTransferLtu_Ver3()
                .PLEASESPECIFYS = getUtilizedSpecifys_Ver3()
                .SHECCENVATUTILISEDOTHERS = getOtherCreditUtilized_Ver3()
                .SHECTOTALUTCRS = getTotalCreditUtilized_Ver3()
            End With
            Return SHECCREDITUTILIZED
        Catch ex As Exception
            MessageBox.Show("getCenvatCreditUtilized_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return SHECCREDITUTILIZED
        End Try
    End Function

    ''' <summary>
    ''' The Ver3 period layout of getOpeningBalance_Ver3: JulJan, AugFeb and SepMar from Fourth to
    ''' Sixth when monthly, otherwise one JulJan row from Second.
    ''' </summary>
    Private Function getRows_Ver3(ByVal caller As String, ByVal Second As Double, ByVal Fourth As Double, ByVal Fifth As Double, ByVal Sixth As Double) As ST3V3.T_GENERAL_DATA_TWO()
        ' Built before the Try so the Catch can return the partial list.
        Dim lR As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            ' Monthly yields three rows in the order JulJan, AugFeb, SepMar; Second is ignored on
            ' this path.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Example: Fourth = 1200.75 gives a JulJan row with Value "1201".
                lR.Add(New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .Value = Fourth.ToString("F0"), .DescriptionSpecified = False})
                lR.Add(New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .Value = Fifth.ToString("F0"), .DescriptionSpecified = False})
                lR.Add(New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .Value = Sixth.ToString("F0"), .DescriptionSpecified = False})
            Else
                ' Any other period setting yields a single JulJan row from Second; Fourth to Sixth
                ' are ignored.
                lR.Add(New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .Value = Second.ToString("F0"), .DescriptionSpecified = False})
            End If
            Return lR.ToArray
        Catch ex As Exception
            ' Here caller holds the public method's name, so the message points at the row being
            ' built rather than this shared helper.
            MessageBox.Show(caller & " " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Twin of getRows_Ver3 for T_GENERAL_DATA_FOUR rows, used by the total and closing-balance
    ''' builders. Its period mapping matches getRows_Ver3 line for line, so a total's row lines up
    ''' with the detail rows for the same period. Changing one helper without the other would break
    ''' that alignment.
    ''' </summary>
    Private Function getTotalRows_Ver3(ByVal caller As String, ByVal Second As Double, ByVal Fourth As Double, ByVal Fifth As Double, ByVal Sixth As Double) As ST3V3.T_GENERAL_DATA_FOUR()
        Dim lR As New List(Of ST3V3.T_GENERAL_DATA_FOUR)
        Try
            ' The same monthly test as getRows_Ver3, so detail rows and totals always agree on the
            ' row count, three or one.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                lR.Add(New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = Fourth.ToString("F0")})
                lR.Add(New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.AugFeb, .DurationSpecified = True, .Value = Fifth.ToString("F0")})
                lR.Add(New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.SepMar, .DurationSpecified = True, .Value = Sixth.ToString("F0")})
            Else
                lR.Add(New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = Second.ToString("F0")})
            End If
            Return lR.ToArray
        Catch ex As Exception
            ' Like getRows_Ver3, it reports under the caller's name and returns the rows added
            ' before the failure.
            MessageBox.Show(caller & " " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR.ToArray
        End Try
    End Function

    ''' <summary>
    ''' On success it always builds exactly one JulJan row from the trimmed details and never reads
    ''' m_ReturnUnitPeriod, so the row count does not depend on the period layout.
    ''' </summary>
    Private Function getSpecifys_Ver3(ByVal caller As String, ByVal Details As String) As ST3V3.T_GENERAL_DATA_SPEC()
        Dim lR As New List(Of ST3V3.T_GENERAL_DATA_SPEC)
        Try
            ' Trim throws when the details are Nothing, which leaves an empty array after the message.
            lR.Add(New ST3V3.T_GENERAL_DATA_SPEC With {.Duration = ST3V3.T_GENERAL_DATA_SPECDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Details.Trim})
            ' Trim removes only leading and trailing whitespace, so "  text  " is stored as
            ' "text". A whitespace-only string still produces a row, with an empty Value.
            Return lR.ToArray
        Catch ex As Exception
            MessageBox.Show(caller & " " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR.ToArray
        End Try
    End Function

#End Region


End Class
