Partial Public Class clsPartJ
    Implements System.ComponentModel.INotifyPropertyChanged
#Region "EDUCESS"
#Region "REUSABLE"
#Region "Credits"
    Public Property J24_Sixth As Double 'srlno 2(f),section A,Schedule E
    Public Property J25_Sixth As Double 'srlno 3(f),section A,Schedule E
    Public Property J31_Sixth As Double 'srlno 4(f),section A,Schedule E
    Public Property J32_Sixth As Double 'srlno 5(f),section A,Schedule E
    Public Property J33_Sixth As Double 'srlno 6(f),section A,Schedule E
    Public Property J34_Sixth As Double 'srlno 7(f),section A,Schedule E

    ''' <summary>
    ''' Builds the education-cess non-distributable credit list from J24_*, with six records for
    ''' monthly returns and two (AprOct, JulJan) for any other period.
    ''' </summary>
    Private Function V4_getEduCessNonDistributableCredits() As V4.T_GENERAL_DATA_TWO()
        Dim oList As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim oEDUCESSNONDSTRBTDCR As V4.T_GENERAL_DATA_TWO = Nothing

            ' Monthly returns get one record per period in this order: AprOct, MayNov, JunDec,
            ' JulJan, AugFeb, SepMar, fed by the First to Sixth properties.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                ' A new instance is needed for every record. List.Add stores the reference, so
                ' refilling one object would leave every entry holding the last period's Duration
                ' and Value.
                oEDUCESSNONDSTRBTDCR = New V4.T_GENERAL_DATA_TWO
                With oEDUCESSNONDSTRBTDCR 'SERIAL NO 2(a) Educess on Tax on Total Income 
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    ' Duration is an enum, so it needs DurationSpecified = True to be treated as
                    ' present. Under the xxxSpecified pattern a False flag leaves the field out
                    ' even though Duration is set.
                    .DurationSpecified = True
                    ' Description is left unset and flagged absent, so each record carries only
                    ' Duration and Value.
                    .DescriptionSpecified = False
                    ' "F0" formats with the current culture and rounds to a whole number, so
                    ' 1234.6 goes out as "1235". Fractions never reach the record, and an amount
                    ' left at its default of 0 still produces a record with "0".
                    .Value = J24_First.ToString("F0")
                End With
                oList.Add(oEDUCESSNONDSTRBTDCR)

                oEDUCESSNONDSTRBTDCR = New V4.T_GENERAL_DATA_TWO
                With oEDUCESSNONDSTRBTDCR 'SERIAL NO 2(b) Educess on Tax on Total Income
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J24_Second.ToString("F0")
                End With
                oList.Add(oEDUCESSNONDSTRBTDCR)

                oEDUCESSNONDSTRBTDCR = New V4.T_GENERAL_DATA_TWO
                With oEDUCESSNONDSTRBTDCR 'SERIAL NO 2(c) Educess on Tax on Total Income
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J24_Third.ToString("F0")
                End With
                oList.Add(oEDUCESSNONDSTRBTDCR)

                oEDUCESSNONDSTRBTDCR = New V4.T_GENERAL_DATA_TWO
                With oEDUCESSNONDSTRBTDCR 'SERIAL NO 2(d) Educess on Tax on Total Income 
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J24_Fourth.ToString("F0")
                End With
                oList.Add(oEDUCESSNONDSTRBTDCR)

                oEDUCESSNONDSTRBTDCR = New V4.T_GENERAL_DATA_TWO
                With oEDUCESSNONDSTRBTDCR 'SERIAL NO 2(e) Educess on Tax on Total Income 
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J24_Fifth.ToString("F0")
                End With
                oList.Add(oEDUCESSNONDSTRBTDCR)

                oEDUCESSNONDSTRBTDCR = New V4.T_GENERAL_DATA_TWO
                With oEDUCESSNONDSTRBTDCR 'SERIAL NO 2(f) Educess on Tax on Total Income 
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J24_Sixth.ToString("F0")
                End With
                oList.Add(oEDUCESSNONDSTRBTDCR)
            Else
                oEDUCESSNONDSTRBTDCR = New V4.T_GENERAL_DATA_TWO
                With oEDUCESSNONDSTRBTDCR 'SERIAL NO 2(a1) Educess on Tax on Total Income      
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J24_First.ToString("F0")
                End With
                oList.Add(oEDUCESSNONDSTRBTDCR)

                oEDUCESSNONDSTRBTDCR = New V4.T_GENERAL_DATA_TWO
                With oEDUCESSNONDSTRBTDCR 'SERIAL NO 2(b1) Educess on Tax on Total Income 
                    ' In the two-period branch the second record is dated JulJan, not MayNov, so
                    ' J24_Second feeds JulJan here but MayNov in the monthly branch. J24_Third to
                    ' J24_Sixth are never read on this path, so values left in them are dropped
                    ' without notice.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J24_Second.ToString("F0")
                End With
                oList.Add(oEDUCESSNONDSTRBTDCR)
            End If

            ' The array keeps the order of the Add calls, so AprOct always comes first. Each
            ' record also carries its own Duration.
            Return oList.ToArray
        Catch ex As Exception
            ' Any exception is shown as an information box, not rethrown, and the records added
            ' before the failure are still returned. The caller can therefore receive fewer than
            ' six, or two, entries with no error raised to it.
            MessageBox.Show("getEduCessNonDistributableCredits " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return oList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the closing-balance list from J25_* with the same period layout. T_GENERAL_DATA_FOUR
    ''' has no Description flag, so only DurationSpecified is set on these records.
    ''' </summary>
    Private Function V4_getEduCessClosingBalance() As V4.T_GENERAL_DATA_FOUR()
        Dim oList As New List(Of V4.T_GENERAL_DATA_FOUR)
        Try
            Dim oClBalance As V4.T_GENERAL_DATA_FOUR = Nothing

            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                oClBalance = New V4.T_GENERAL_DATA_FOUR
                With oClBalance     'SERIAL No 3(a) Closing Balance of Education Cess on Tax on Total Income
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    ' This record type has no DescriptionSpecified, so Duration is the only flag
                    ' to set.
                    .DurationSpecified = True
                    .Value = J25_First.ToString("F0")
                End With
                oList.Add(oClBalance)

                oClBalance = New V4.T_GENERAL_DATA_FOUR
                With oClBalance     'SERIAL No 3(b) Closing Balance of Education Cess on Tax on Total Income
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = J25_Second.ToString("F0")
                End With
                oList.Add(oClBalance)

                oClBalance = New V4.T_GENERAL_DATA_FOUR
                With oClBalance     'SERIAL No 3(c) Closing Balance of Education Cess on Tax on Total Income
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = J25_Third.ToString("F0")
                End With
                oList.Add(oClBalance)

                oClBalance = New V4.T_GENERAL_DATA_FOUR
                With oClBalance     'SERIAL No 3(d) Closing Balance of Education Cess on Tax on Total Income
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J25_Fourth.ToString("F0")
                End With
                oList.Add(oClBalance)

                oClBalance = New V4.T_GENERAL_DATA_FOUR
                With oClBalance     'SERIAL No 3(e) Closing Balance of Education Cess on Tax on Total Income
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = J25_Fifth.ToString("F0")
                End With
                oList.Add(oClBalance)

                oClBalance = New V4.T_GENERAL_DATA_FOUR
                With oClBalance     'SERIAL No 3(f) Closing Balance of Education Cess on Tax on Total Income
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = J25_Sixth.ToString("F0")
                End With
                oList.Add(oClBalance)
            Else
                oClBalance = New V4.T_GENERAL_DATA_FOUR
                With oClBalance     'SERIAL No 3(a1) Closing Balance of Education Cess on Tax on Total Income
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = J25_First.ToString("F0")
                End With
                oList.Add(oClBalance)

                oClBalance = New V4.T_GENERAL_DATA_FOUR
                With oClBalance     'SERIAL No 3(b1) Closing Balance of Education Cess on Tax on Total Income
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    ' As in the other lists, the two-period layout sends J25_Second as the JulJan
                    ' record and ignores J25_Third to J25_Sixth.
                    .DurationSpecified = True
                    .Value = J25_Second.ToString("F0")
                End With
                oList.Add(oClBalance)
            End If

            Return oList.ToArray
        Catch ex As Exception
            ' As in the other getters, a failure returns whatever closing-balance records were
            ' added before it, so the array can be short.
            MessageBox.Show("getClosingBalance " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return oList.ToArray
        End Try
    End Function
#End Region
#End Region
#End Region

#Region "SrvcTaxCENVAT"
#Region "REUSABLE"
#Region "Credits"
    ''' <summary>
    ''' Gathers the five credit lists into one SHECESSCENVATCRS. Each getter catches its own
    ''' exceptions and returns a possibly short array, so one failing list shows its own message and
    ''' the later lists are still built.
    ''' </summary>
    Public Function V4_getSHECDistributed() As V4.SHECESSCENVATCRS
        Dim oSHECDistributed As New V4.SHECESSCENVATCRS
        Try
            With oSHECDistributed
                ' The fields are filled in this order, so if one assignment throws, the fields
                ' after it stay empty while the ones before keep their arrays.
                .OPBALSHECESSCRS = V4_getSHECOpeningBalance()
                .INPUTSERVICESHECESSCRS = V4_getSHECInputServices()
                .SHECESSDSTRBTDCRS = V4_getSHECDistributedCredits()
                .SHECESSNODSTRBTDCRS = V4_getSHECNonDistributableCredits()
                .SHECLOSINGBALANCES = V4_getSHECClosingBalance()
            End With

            Return oSHECDistributed
        Catch ex As Exception
            ' If an assignment still throws, the fields after it stay unset and the partly filled
            ' object is returned rather than Nothing.
            MessageBox.Show("getSHECDistributed " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return oSHECDistributed
        End Try
    End Function

    ''' <summary>
    ''' Builds the opening-balance list from J31_*, with six records for monthly returns and two
    ''' otherwise.
    ''' </summary>
    Private Function V4_getSHECOpeningBalance() As V4.T_GENERAL_DATA_TWO()
        Dim oList As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim oSHECOPBAL As V4.T_GENERAL_DATA_TWO = Nothing

            ' The monthly branch uses the same six-period order as the education-cess lists, so
            ' records at the same position across lists refer to the same period.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                oSHECOPBAL = New V4.T_GENERAL_DATA_TWO
                With oSHECOPBAL 'SERIAL NO 4(a) Education cess of Service Tax payable on Reverse Charge Basis
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J31_First.ToString("F0")
                End With
                oList.Add(oSHECOPBAL)

                oSHECOPBAL = New V4.T_GENERAL_DATA_TWO
                With oSHECOPBAL 'SERIAL NO 4(b) Education cess of Service Tax payable on Reverse Charge Basis
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J31_Second.ToString("F0")
                End With
                oList.Add(oSHECOPBAL)

                oSHECOPBAL = New V4.T_GENERAL_DATA_TWO
                With oSHECOPBAL 'SERIAL NO 4(c) Education cess of Service Tax payable on Reverse Charge Basis
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J31_Third.ToString("F0")
                End With
                oList.Add(oSHECOPBAL)

                oSHECOPBAL = New V4.T_GENERAL_DATA_TWO
                With oSHECOPBAL 'SERIAL NO 4(d) Education cess of Service Tax payable on Reverse Charge Basis
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J31_Fourth.ToString("F0")
                End With
                oList.Add(oSHECOPBAL)

                oSHECOPBAL = New V4.T_GENERAL_DATA_TWO
                With oSHECOPBAL 'SERIAL NO 4(e) Education cess of Service Tax payable on Reverse Charge Basis
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J31_Fifth.ToString("F0")
                End With
                oList.Add(oSHECOPBAL)

                oSHECOPBAL = New V4.T_GENERAL_DATA_TWO
                With oSHECOPBAL 'SERIAL NO 4(f) Education cess of Service Tax payable on Reverse Charge Basis
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J31_Sixth.ToString("F0")
                End With
                oList.Add(oSHECOPBAL)
            Else
                oSHECOPBAL = New V4.T_GENERAL_DATA_TWO
                With oSHECOPBAL 'SERIAL NO 4(a1) Education cess of Service Tax payable on Reverse Charge Basis
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J31_First.ToString("F0")
                End With
                oList.Add(oSHECOPBAL)

                oSHECOPBAL = New V4.T_GENERAL_DATA_TWO
                With oSHECOPBAL 'SERIAL NO 4(b1) Education cess of Service Tax payable on Reverse Charge Basis
                    ' J31_Second is sent as JulJan in this branch and J31_Third to J31_Sixth are
                    ' not read, matching the other two-period lists.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J31_Second.ToString("F0")
                End With
                oList.Add(oSHECOPBAL)
            End If

            Return oList.ToArray
        Catch ex As Exception
            ' A failure part way through returns only the opening-balance records added so far.
            ' getSHECDistributed then stores that short array without any further message.
            MessageBox.Show("getSHECOpeningBalance " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return oList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the input-services list from J32_*, with six records for monthly returns and two
    ''' otherwise.
    ''' </summary>
    Private Function V4_getSHECInputServices() As V4.T_GENERAL_DATA_TWO()
        Dim oList As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim oSHECIP As V4.T_GENERAL_DATA_TWO = Nothing

            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                oSHECIP = New V4.T_GENERAL_DATA_TWO
                With oSHECIP 'SERIAL NO 5(a) Education cess on Input Services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J32_First.ToString("F0")
                End With
                oList.Add(oSHECIP)

                oSHECIP = New V4.T_GENERAL_DATA_TWO
                With oSHECIP 'SERIAL NO 5(b) Education cess on Input Services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J32_Second.ToString("F0")
                End With
                oList.Add(oSHECIP)

                oSHECIP = New V4.T_GENERAL_DATA_TWO
                With oSHECIP 'SERIAL NO 5(c) Education cess on Input Services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J32_Third.ToString("F0")
                End With
                oList.Add(oSHECIP)

                oSHECIP = New V4.T_GENERAL_DATA_TWO
                With oSHECIP 'SERIAL NO 5(d) Education cess on Input Services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J32_Fourth.ToString("F0")
                End With
                oList.Add(oSHECIP)

                oSHECIP = New V4.T_GENERAL_DATA_TWO
                With oSHECIP 'SERIAL NO 5(e) Education cess on Input Services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J32_Fifth.ToString("F0")
                End With
                oList.Add(oSHECIP)

                oSHECIP = New V4.T_GENERAL_DATA_TWO
                With oSHECIP 'SERIAL NO 5(f) Education cess on Input Services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J32_Sixth.ToString("F0")
                End With
                oList.Add(oSHECIP)
            Else
                oSHECIP = New V4.T_GENERAL_DATA_TWO
                With oSHECIP 'SERIAL NO 5(a1) Education cess on Input Services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J32_First.ToString("F0")
                End With
                oList.Add(oSHECIP)

                oSHECIP = New V4.T_GENERAL_DATA_TWO
                With oSHECIP 'SERIAL NO 5(b1) Education cess on Input Services
                    ' J32_Second is sent as JulJan in this branch and J32_Third to J32_Sixth are
                    ' not read.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J32_Second.ToString("F0")
                End With
                oList.Add(oSHECIP)
            End If

            Return oList.ToArray
        Catch ex As Exception
            ' A failure part way through returns only the input-service records added so far, and
            ' getSHECDistributed stores that short array.
            MessageBox.Show("getSHECInputServices " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return oList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the distributed-credits list from J33_*, with six records for monthly returns and two
    ''' otherwise.
    ''' </summary>
    Private Function V4_getSHECDistributedCredits() As V4.T_GENERAL_DATA_TWO()
        Dim oList As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim oSHECDSTRBTD As V4.T_GENERAL_DATA_TWO = Nothing
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                oSHECDSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECDSTRBTD   'SERIAL NO 6(a) Education cess credits distributed to provider of output services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_First.ToString("F0")
                End With
                oList.Add(oSHECDSTRBTD)

                oSHECDSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECDSTRBTD   'SERIAL NO 6(b) Education cess credits distributed to provider of output services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Second.ToString("F0")
                End With
                oList.Add(oSHECDSTRBTD)

                oSHECDSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECDSTRBTD   'SERIAL NO 6(c) Education cess credits distributed to provider of output services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Third.ToString("F0")
                End With
                oList.Add(oSHECDSTRBTD)

                oSHECDSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECDSTRBTD   'SERIAL NO 6(d) Education cess credits distributed to provider of output services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Fourth.ToString("F0")
                End With
                oList.Add(oSHECDSTRBTD)

                oSHECDSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECDSTRBTD   'SERIAL NO 6(e) Education cess credits distributed to provider of output services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Fifth.ToString("F0")
                End With
                oList.Add(oSHECDSTRBTD)

                oSHECDSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECDSTRBTD   'SERIAL NO 6(f) Education cess credits distributed to provider of output services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Sixth.ToString("F0")
                End With
                oList.Add(oSHECDSTRBTD)
            Else
                oSHECDSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECDSTRBTD   'SERIAL NO 6(a1) Education cess credits distributed to provider of output services
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_First.ToString("F0")
                End With
                oList.Add(oSHECDSTRBTD)

                oSHECDSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECDSTRBTD   'SERIAL NO 6(b1) Education cess credits distributed to provider of output services
                    ' J33_Second is sent as JulJan in this branch and J33_Third to J33_Sixth are
                    ' not read.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Second.ToString("F0")
                End With
                oList.Add(oSHECDSTRBTD)
            End If

            Return oList.ToArray
        Catch ex As Exception
            ' A failure part way through returns only the distributed-credit records added so far,
            ' and getSHECDistributed stores that short array.
            MessageBox.Show("getSHECDistributedCredits " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return oList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the non-distributed-credits list from J34_*, with six records for monthly returns and
    ''' two otherwise.
    ''' </summary>
    Private Function V4_getSHECNonDistributableCredits() As V4.T_GENERAL_DATA_TWO()
        Dim oList As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim oSHECNODSTRBTD As V4.T_GENERAL_DATA_TWO = Nothing

            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                oSHECNODSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECNODSTRBTD   'SERIAL NO 7(a) Education cess credits not distributed
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_First.ToString("F0")
                End With
                oList.Add(oSHECNODSTRBTD)

                oSHECNODSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECNODSTRBTD   'SERIAL NO 7(b) Education cess credits not distributed
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Second.ToString("F0")
                End With
                oList.Add(oSHECNODSTRBTD)

                oSHECNODSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECNODSTRBTD   'SERIAL NO 7(c) Education cess credits not distributed
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Third.ToString("F0")
                End With
                oList.Add(oSHECNODSTRBTD)

                oSHECNODSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECNODSTRBTD   'SERIAL NO 7(d) Education cess credits not distributed
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Fourth.ToString("F0")
                End With
                oList.Add(oSHECNODSTRBTD)

                oSHECNODSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECNODSTRBTD   'SERIAL NO 7(e) Education cess credits not distributed
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Fifth.ToString("F0")
                End With
                oList.Add(oSHECNODSTRBTD)

                oSHECNODSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECNODSTRBTD   'SERIAL NO 7(f) Education cess credits not distributed
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Sixth.ToString("F0")
                End With
                oList.Add(oSHECNODSTRBTD)
            Else
                oSHECNODSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECNODSTRBTD   'SERIAL NO 7(a1) Education cess credits not distributed
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_First.ToString("F0")
                End With
                oList.Add(oSHECNODSTRBTD)

                oSHECNODSTRBTD = New V4.T_GENERAL_DATA_TWO
                With oSHECNODSTRBTD   'SERIAL NO 7(b1) Education cess credits not distributed
                    ' J34_Second is sent as JulJan in this branch and J34_Third to J34_Sixth are
                    ' not read.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Second.ToString("F0")
                End With
                oList.Add(oSHECNODSTRBTD)
            End If

            Return oList.ToArray
        Catch ex As Exception
            ' A failure part way through returns only the non-distributed-credit records added so
            ' far, and getSHECDistributed stores that short array.
            MessageBox.Show("getSHECNonDistributableCredits " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return oList.ToArray
        End Try
    End Function
#End Region
#End Region

#End Region

End Class
