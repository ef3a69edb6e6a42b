' Builds period-by-period value arrays for two XML return schemas, V6 and ST3V3, from this class's
' numbered I2_n_First through I2_n_Sixth amounts. Every getter works the same way. It reads
' m_ReturnUnitPeriod, creates one record per reporting period with its Duration flagged for
' serialization, formats the amount with no decimals, and returns the list as an array. On any
' exception it shows a MessageBox and returns whatever was collected so far, so callers always get
' an array, possibly shorter than normal. getAmountPayableUnderRule6_3A_Ver3 and
' V6_getCenvatTakenAndUtilised assemble their containers from the getters below, which only read
' class state and write none of it.
Imports System.Xml.Serialization
Imports System.Data.SqlServerCe
Partial Public Class clsPartI12
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Ver1 & ver2 coding part"


    ''' <summary>
    ''' (1) Amount payable under Rule 6(3)(A) of the CENVAT Credit Rules
    ''' </summary>
    Private Function V6_getTotalAmtPaidUnderCenvat() As EvsaTia.V6.T_GENERAL_DATA_FOUR()
        ' The list starts empty and lives outside the Try, so the Catch block can still return the
        ' entries added before a failure instead of Nothing.
        Dim arrList As List(Of EvsaTia.V6.T_GENERAL_DATA_FOUR)
        arrList = New List(Of EvsaTia.V6.T_GENERAL_DATA_FOUR)
        Try
            Dim tGcc As EvsaTia.V6.T_GENERAL_DATA_FOUR
            tGcc = Nothing

            ' The monthly return emits six overlapping period records, AprOct through SepMar, fed
            ' by First through Sixth in that order; any other period emits only two.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ' Each entry needs a fresh instance because the list stores references; refilling
                ' one object would leave every list slot showing the last period's values.
                tGcc = New V6.T_GENERAL_DATA_FOUR
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    ' With XmlSerializer, a Boolean member named after a field plus "Specified"
                    ' controls whether that field is written, so without this line Duration would
                    ' be left out of the XML.
                    .DurationSpecified = True
                    ' "F0" gives a whole number with no group separators, so an amount of 1234.6
                    ' is written as the string "1235".
                    .Value = Me.I2_5_First.ToString("F0")
                End With
                ' List order is the order the records appear in the serialized array, so the six
                ' monthly entries keep calendar order AprOct, MayNov, JunDec, JulJan, AugFeb,
                ' SepMar.
                arrList.Add(tGcc)

                tGcc = New V6.T_GENERAL_DATA_FOUR
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = Me.I2_5_Second.ToString("F0")
                End With
                arrList.Add(tGcc)

                tGcc = New V6.T_GENERAL_DATA_FOUR
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = Me.I2_5_Third.ToString("F0")
                End With
                arrList.Add(tGcc)

                tGcc = New V6.T_GENERAL_DATA_FOUR
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = Me.I2_5_Fourth.ToString("F0")
                End With
                arrList.Add(tGcc)


                tGcc = New V6.T_GENERAL_DATA_FOUR
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = Me.I2_5_Fifth.ToString("F0")
                End With
                arrList.Add(tGcc)


                tGcc = New V6.T_GENERAL_DATA_FOUR
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = Me.I2_5_Sixth.ToString("F0")
                End With
                arrList.Add(tGcc)

            Else

                ' In the non-monthly case First still maps to AprOct, but Second maps to JulJan
                ' rather than MayNov, so the same property means a different period depending on
                ' m_ReturnUnitPeriod.
                tGcc = New V6.T_GENERAL_DATA_FOUR
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.I2_5_First.ToString("F0")
                End With
                arrList.Add(tGcc)

                tGcc = New V6.T_GENERAL_DATA_FOUR
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = Me.I2_5_Second.ToString("F0")
                End With
                arrList.Add(tGcc)

            End If

            ' Converting to an array matches the array-typed member of the schema class that
            ' receives this result.
            Return arrList.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace; the button the user
            ' presses is not read, and both branches fall through to the same partial return.
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                Environment.NewLine, "V6.getTotalAmtPaidUnderCenvat ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTotalAmtPaidUnderCenvat " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Returns only the entries appended before the exception, for example two of six if
            ' building the third monthly record failed.
            Return arrList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' (2) Cenvat Credit taken during the quarter
    ''' </summary>
    Friend Function V6_getCenvatTakenAndUtilised() As V6.CENVATCRSTCE
        ' Created before the Try so the Catch can return the same object, with or without its
        ' opening balances filled.
        Dim CenvatCredit As New V6.CENVATCRSTCE
        Try
            With CenvatCredit
                ' Only OPENINGBALANCES is filled here; every other member of the returned
                ' CENVATCRSTCE keeps the default it gets from construction.
                .OPENINGBALANCES = Me.V6_getOpeningBalance
            End With
            Return CenvatCredit
        Catch ex As Exception
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                Environment.NewLine, "V6.getCenvatTakenAndUtilised ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getCenvatTakenAndUtilised " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' V6_getOpeningBalance handles its own exceptions and always returns an array, so this
            ' Catch is reached only by failures in the assignment itself.
            Return CenvatCredit
        End Try
    End Function
    ''' <summary>
    ''' Builds the V6 opening-balance array from the I2_1 amounts with the same period split as
    ''' V6_getTotalAmtPaidUnderCenvat: six monthly records, or AprOct and JulJan for any other
    ''' return period. DescriptionSpecified is set to False on every record, so XmlSerializer leaves
    ''' Description out whatever it holds. The same I2_1 properties also feed
    ''' getValueOfExcemptedGoodsCleared_Ver3, so changing them affects both schemas.
    ''' </summary>
    Friend Function V6_getOpeningBalance() As EvsaTia.V6.T_GENERAL_DATA_TWO()
        Dim arrList As List(Of EvsaTia.V6.T_GENERAL_DATA_TWO)
        arrList = New List(Of EvsaTia.V6.T_GENERAL_DATA_TWO)

        Try

            Dim tGcc As EvsaTia.V6.T_GENERAL_DATA_TWO
            tGcc = Nothing

            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                tGcc = New V6.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    ' Setting the Specified flag to False suppresses the Description member in the
                    ' output even if a value were assigned to it.
                    .DescriptionSpecified = False
                    .Value = Me.I2_1_First.ToString("F0")
                End With
                arrList.Add(tGcc)

                tGcc = New V6.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_1_Second.ToString("F0")
                End With
                arrList.Add(tGcc)

                tGcc = New V6.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_1_Third.ToString("F0")
                End With
                arrList.Add(tGcc)

                tGcc = New V6.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_1_Fourth.ToString("F0")
                End With
                arrList.Add(tGcc)


                tGcc = New V6.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_1_Fifth.ToString("F0")
                End With
                arrList.Add(tGcc)


                tGcc = New V6.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_1_Sixth.ToString("F0")
                End With
                arrList.Add(tGcc)

            Else

                ' For a non-monthly return this yields exactly two records: I2_1_First as AprOct
                ' and I2_1_Second as JulJan.
                tGcc = New V6.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_1_First.ToString("F0")
                End With
                arrList.Add(tGcc)

                tGcc = New V6.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_1_Second.ToString("F0")
                End With
                arrList.Add(tGcc)

            End If

            Return arrList.ToArray
        Catch ex As Exception
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                Environment.NewLine, "V6.getOpeningBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getOpeningBalance " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the other getters, a failure midway returns the records already added rather
            ' than an empty or null array.
            Return arrList.ToArray
        End Try
    End Function


#End Region

#Region "03-04-2012 Coding "

    ''' <summary>
    ''' Fills the ST3V3 Rule 6(3A) container by calling five getters, each returning period records
    ''' for one member. Each getter catches its own exceptions, so a failure in one shows its
    ''' message and yields a shorter array, and the remaining members are still filled.
    ''' </summary>
    Public Function getAmountPayableUnderRule6_3A_Ver3() As EvsaTia.ST3V3.AMOUNTPAYABLECENVATCREDIT63A
        Dim AMTPAYABLECENVATCREDIT63A As New EvsaTia.ST3V3.AMOUNTPAYABLECENVATCREDIT63A
        Try
            With AMTPAYABLECENVATCREDIT63A
                ' Goods cleared come from the I2_1 amounts, services from I2_2, credit from I2_3,
                ' cash from I2_4 and the total from I2_5; the total is read from its own
                ' properties, not summed from the other four.
                .VALUEEXEMPTEDGOODSCLEAREDS = Me.getValueOfExcemptedGoodsCleared_Ver3
                .VALUEEXEMPTEDSERVICESPROVIDEDS = Me.getValueOfExcemptedServProvided_Ver3
                .AMOUNTPAIDRULESIXCENVATCREDITS = Me.getAmtPaidUnderCenvatCredit_Ver3
                .AMOUNTPAIDRULESIXCASHS = Me.getAmtPaidByCenvatCash_Ver3
                .TOTALAMOUNTRULECENVATS = Me.getTotalAmtPaidUnderCenvat_Ver3
            End With
            Return AMTPAYABLECENVATCREDIT63A
        Catch ex As Exception
            ' This ST3V3 path reports errors with a fixed "eMsg" caption and no stack trace,
            ' unlike the V6 methods, and returns the container as far as it was filled.
            MessageBox.Show("getAmountPayableUnderRule6_3A_Ver3 " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return AMTPAYABLECENVATCREDIT63A
        End Try
    End Function
    ''' <summary>
    ''' Builds the Ver3 records for I2_1. Unlike the V6 getters, a monthly return here produces only
    ''' three records, JulJan, AugFeb and SepMar, and any other period produces one.
    ''' </summary>
    Public Function getValueOfExcemptedGoodsCleared_Ver3() As EvsaTia.ST3V3.T_GENERAL_DATA_TWO()
        Dim arrList As List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        arrList = New List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim tGcc As EvsaTia.ST3V3.T_GENERAL_DATA_TWO
            tGcc = Nothing
            ' The monthly branch reads Fourth, Fifth and Sixth and skips First to Third; the other
            ' branch reads only Second, labelled JulJan, matching the non-monthly JulJan entry in
            ' the V6 methods.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ' These records are ST3V3 types, so their Duration values come from the ST3V3
                ' enumeration and cannot be mixed with the V6 records above.
                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_1_Fourth.ToString("F0")
                End With
                arrList.Add(tGcc)

                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_1_Fifth.ToString("F0")
                End With
                arrList.Add(tGcc)


                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_1_Sixth.ToString("F0")
                End With
                arrList.Add(tGcc)

            Else

                ' Non-monthly returns give a single-element array, so callers relying on a fixed
                ' length must check m_ReturnUnitPeriod first.
                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_1_Second.ToString("F0")
                End With
                arrList.Add(tGcc)

            End If

            Return arrList.ToArray
        Catch ex As Exception
            MessageBox.Show("getValueOfExcemptedGoodsCleared_Ver3 " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return arrList.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Same structure as getValueOfExcemptedGoodsCleared_Ver3, but reads the I2_2 amounts: three
    ''' monthly records from Fourth to Sixth, or one JulJan record from Second.
    ''' </summary>
    Public Function getValueOfExcemptedServProvided_Ver3() As EvsaTia.ST3V3.T_GENERAL_DATA_TWO()
        Dim arrList As List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        arrList = New List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim tGcc As EvsaTia.ST3V3.T_GENERAL_DATA_TWO
            tGcc = Nothing
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The property suffix decides the period: Fourth is always written as JulJan,
                    ' Fifth as AugFeb and Sixth as SepMar in every Ver3 getter.
                    .Value = Me.I2_2_Fourth.ToString("F0")
                End With
                arrList.Add(tGcc)

                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_2_Fifth.ToString("F0")
                End With
                arrList.Add(tGcc)


                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_2_Sixth.ToString("F0")
                End With
                arrList.Add(tGcc)

            Else

                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_2_Second.ToString("F0")
                End With
                arrList.Add(tGcc)

            End If

            Return arrList.ToArray
        Catch ex As Exception
            MessageBox.Show("getValueOfExcemptedServProvided_Ver3 " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return arrList.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Reads the I2_3 amounts with the same three-or-one split used by the other Ver3 getters,
    ''' feeding AMOUNTPAIDRULESIXCENVATCREDITS.
    ''' </summary>
    Public Function getAmtPaidUnderCenvatCredit_Ver3() As EvsaTia.ST3V3.T_GENERAL_DATA_TWO()
        Dim arrList As List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        arrList = New List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim tGcc As EvsaTia.ST3V3.T_GENERAL_DATA_TWO
            tGcc = Nothing
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Each amount is rounded to whole units by "F0" before serialization, so
                    ' fractional parts never reach the XML.
                    .Value = Me.I2_3_Fourth.ToString("F0")
                End With
                arrList.Add(tGcc)

                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_3_Fifth.ToString("F0")
                End With
                arrList.Add(tGcc)


                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_3_Sixth.ToString("F0")
                End With
                arrList.Add(tGcc)

            Else

                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_3_Second.ToString("F0")
                End With
                arrList.Add(tGcc)

            End If

            Return arrList.ToArray
        Catch ex As Exception
            MessageBox.Show("getAmtPaidUnderCenvatCredit_Ver3 " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return arrList.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Reads the I2_4 amounts, feeding AMOUNTPAIDRULESIXCASHS, with the same period mapping and
    ''' error handling as its sibling getters.
    ''' </summary>
    Public Function getAmtPaidByCenvatCash_Ver3() As EvsaTia.ST3V3.T_GENERAL_DATA_TWO()
        Dim arrList As List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        arrList = New List(Of EvsaTia.ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim tGcc As EvsaTia.ST3V3.T_GENERAL_DATA_TWO
            tGcc = Nothing
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' As elsewhere, a fresh record per period keeps list entries independent when
                    ' the array is serialized.
                    .Value = Me.I2_4_Fourth.ToString("F0")
                End With
                arrList.Add(tGcc)

                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_4_Fifth.ToString("F0")
                End With
                arrList.Add(tGcc)


                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_4_Sixth.ToString("F0")
                End With
                arrList.Add(tGcc)

            Else

                tGcc = New ST3V3.T_GENERAL_DATA_TWO
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I2_4_Second.ToString("F0")
                End With
                arrList.Add(tGcc)

            End If

            Return arrList.ToArray
        Catch ex As Exception
            MessageBox.Show("getAmtPaidByCenvatCash_Ver3 " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return arrList.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Returns T_GENERAL_DATA_FOUR records, which have no Description flag, built from the I2_5
    ''' amounts; these are the same properties V6_getTotalAmtPaidUnderCenvat reads for all six V6
    ''' periods.
    ''' </summary>
    Public Function getTotalAmtPaidUnderCenvat_Ver3() As EvsaTia.ST3V3.T_GENERAL_DATA_FOUR()
        Dim arrList As List(Of EvsaTia.ST3V3.T_GENERAL_DATA_FOUR)
        arrList = New List(Of EvsaTia.ST3V3.T_GENERAL_DATA_FOUR)
        Try
            Dim tGcc As EvsaTia.ST3V3.T_GENERAL_DATA_FOUR
            tGcc = Nothing
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                tGcc = New ST3V3.T_GENERAL_DATA_FOUR
                With tGcc
                    ' Only the later three periods are taken here, so I2_5_First to Third, which
                    ' V6 emits as AprOct to JunDec, are not part of the Ver3 output.
                    .Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = Me.I2_5_Fourth.ToString("F0")
                End With
                arrList.Add(tGcc)


                tGcc = New ST3V3.T_GENERAL_DATA_FOUR
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = Me.I2_5_Fifth.ToString("F0")
                End With
                arrList.Add(tGcc)


                tGcc = New ST3V3.T_GENERAL_DATA_FOUR
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = Me.I2_5_Sixth.ToString("F0")
                End With
                arrList.Add(tGcc)

            Else

                ' For a non-monthly return, I2_5_Second becomes the single JulJan record, as it
                ' does in the non-monthly V6 branch.
                tGcc = New ST3V3.T_GENERAL_DATA_FOUR
                With tGcc
                    .Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = Me.I2_5_Second.ToString("F0")
                End With
                arrList.Add(tGcc)

            End If

            Return arrList.ToArray
        Catch ex As Exception
            MessageBox.Show("getTotalAmtPaidUnderCenvat_Ver3 " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' On failure the caller still receives an array, possibly empty, so
            ' getAmountPayableUnderRule6_3A_Ver3 never assigns Nothing to TOTALAMOUNTRULECENVATS
            ' from here.
            Return arrList.ToArray
        End Try
    End Function

#End Region

End Class
