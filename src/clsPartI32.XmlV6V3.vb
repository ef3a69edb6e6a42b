' Builds the education-cess CENVAT credit sections of two XML return schemas, V6 and ST3V3, from
' the numeric I3_* amounts held on this partial class. Each row builder turns one group of amounts
' into an array of period rows and picks the layout from m_ReturnUnitPeriod: monthly returns get
' one row per month column, and any other period gets fewer rows. Every amount is written as a
' whole-number string through the F0 format. The Ver3 composite methods call the row builders and
' place each array into the matching schema element. Failures inside a builder are shown in a
' message box, and the rows added before the failure are still returned.
Imports System.IO
Imports System.ComponentModel

Partial Public Class clsPartI32
    Implements System.ComponentModel.INotifyPropertyChanged

#Region " V6 "
    ''' <summary>
    ''' Monthly returns get six rows, AprOct through SepMar, filled in order from I3_3_4_First to
    ''' I3_3_4_Sixth. Any other period gets two rows: AprOct from I3_3_4_First and JulJan from
    ''' I3_3_4_Second, so Third to Sixth are not read. For example, a non-monthly return with First
    ''' = 250.4 and Second = 99.6 yields AprOct "250" and JulJan "100".
    ''' </summary>
    Friend Function V6_getOtherCreditUtilized() As V6.T_GENERAL_DATA_TWO()

        Dim lR As New List(Of V6.T_GENERAL_DATA_TWO)

        Try
            Dim aTwo As V6.T_GENERAL_DATA_TWO = Nothing

            ' Only the Monthly value takes the six-row branch. Every other enReturnUnitPeriod
            ' value falls through to the two-row Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' A new instance is needed before each With block. Reusing one object would add
                ' the same reference six times, and every list entry would end up holding the last
                ' values written.
                aTwo = New V6.T_GENERAL_DATA_TWO

                With aTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    ' Under the XmlSerializer Specified convention, setting DurationSpecified to
                    ' True makes the Duration value appear in the output.
                    .DurationSpecified = True
                    ' F0 rounds the Double to no decimal places and adds no group separators. For
                    ' example, 1234.6 becomes "1235" and 1500000 becomes "1500000".
                    .Value = I3_3_4_First.ToString("F0")
                    ' Setting DescriptionSpecified to False keeps the serializer from writing a
                    ' Description element for this row.
                    .DescriptionSpecified = False
                End With
                ' The order of the Add calls sets the element order in the returned array. Here
                ' that order is AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar.
                lR.Add(aTwo)

                aTwo = New V6.T_GENERAL_DATA_TWO

                With aTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_3_4_Second.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

                aTwo = New V6.T_GENERAL_DATA_TWO

                With aTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_3_4_Third.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

                aTwo = New V6.T_GENERAL_DATA_TWO

                With aTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_4_Fourth.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

                aTwo = New V6.T_GENERAL_DATA_TWO

                With aTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_3_4_Fifth.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

                aTwo = New V6.T_GENERAL_DATA_TWO

                With aTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_3_4_Sixth.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)
            Else

                aTwo = New V6.T_GENERAL_DATA_TWO

                With aTwo
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_3_4_First.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

                aTwo = New V6.T_GENERAL_DATA_TWO

                With aTwo
                    ' In the non-monthly layout the second row is JulJan, not MayNov, and it
                    ' carries the I3_3_4_Second amount.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_4_Second.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

            End If

            Return lR.ToArray

        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace and offers OK and
            ' Cancel. The button pressed is not read. In the format string, {0} is the line break,
            ' {1} the method label, {2} the error text and {3} the stack.
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                              Environment.NewLine, _
                                              "V6.getOtherCreditUtilized ", _
                                              ex.Message, ex.StackTrace), _
                                              "Dortaza easy to e-file ST3", _
                               MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else

                MessageBox.Show("V6.getOtherCreditUtilized " & ex.Message, _
                                "Dortaza easy to e-file ST3", _
                MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' This returns only the rows added before the exception. For example, if reading
            ' I3_3_4_Third throws on a monthly return, the array holds two rows, AprOct and
            ' MayNov.
            Return lR.ToArray

        End Try

    End Function
    ''' <summary>
    ''' Uses the same period layout as V6_getOtherCreditUtilized, but reads the I3_3_5 amounts into
    ''' T_GENERAL_DATA_FOUR rows. On these rows only Duration, its Specified flag and Value are set.
    ''' </summary>
    Friend Function V6_getTotalCreditUtilized() As V6.T_GENERAL_DATA_FOUR()

        Dim lR As New List(Of V6.T_GENERAL_DATA_FOUR)

        Try

            Dim afour As V6.T_GENERAL_DATA_FOUR = Nothing

            ' Monthly returns produce six rows, from I3_3_5_First to I3_3_5_Sixth. Other periods
            ' produce AprOct and JulJan from First and Second.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                afour = New V6.T_GENERAL_DATA_FOUR
                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' Values are rounded to whole numbers here as well. For example, 0.4 becomes
                    ' "0" and 0.6 becomes "1".
                    .Value = I3_3_5_First.ToString("F0")
                End With
                lR.Add(afour)

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_3_5_Second.ToString("F0")
                End With

                lR.Add(afour)

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_3_5_Third.ToString("F0")
                End With

                lR.Add(afour)

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_5_Fourth.ToString("F0")
                End With

                lR.Add(afour)

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_3_5_Fifth.ToString("F0")
                End With

                lR.Add(afour)

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_3_5_Sixth.ToString("F0")
                End With

                lR.Add(afour)

            Else

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_3_5_First.ToString("F0")
                End With

                lR.Add(afour)

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    ' As in the other V6 builders, the second non-monthly row is JulJan and takes
                    ' the Second amount.
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_5_Second.ToString("F0")
                End With

                lR.Add(afour)

            End If

            Return lR.ToArray

        Catch ex As Exception
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                              Environment.NewLine, _
                                              "V6.getTotalCreditUtilized ", _
                                              ex.Message, ex.StackTrace), _
                                              "Dortaza easy to e-file ST3", _
                               MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else

                MessageBox.Show("V6.getTotalCreditUtilized " & ex.Message, _
                                "Dortaza easy to e-file ST3", _
                MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' After a failure, the partial list is returned, so a caller can receive fewer than
            ' six, or fewer than two, rows.
            Return lR.ToArray

        End Try

    End Function
    ''' <summary>
    ''' Builds the closing balance rows from the I3_4 amounts, using the same six-row or two-row
    ''' layout as the other V6 builders.
    ''' </summary>
    Friend Function V6_getClosingBalance() As V6.T_GENERAL_DATA_FOUR()

        Dim lR As New List(Of V6.T_GENERAL_DATA_FOUR)

        Try

            Dim afour As V6.T_GENERAL_DATA_FOUR = Nothing

            ' Monthly returns map I3_4_First through I3_4_Sixth onto AprOct through SepMar, one
            ' row each.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                afour = New V6.T_GENERAL_DATA_FOUR
                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_4_First.ToString("F0")
                End With
                lR.Add(afour)

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_4_Second.ToString("F0")
                End With

                lR.Add(afour)

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_4_Third.ToString("F0")
                End With

                lR.Add(afour)

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Fourth.ToString("F0")
                End With

                lR.Add(afour)

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_4_Fifth.ToString("F0")
                End With

                lR.Add(afour)

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_4_Sixth.ToString("F0")
                End With

                lR.Add(afour)
            Else

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_4_First.ToString("F0")
                End With

                lR.Add(afour)

                afour = New V6.T_GENERAL_DATA_FOUR

                With afour
                    ' For non-monthly returns, the closing balance also places the Second amount
                    ' under JulJan.
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Second.ToString("F0")
                End With

                lR.Add(afour)

            End If


            Return lR.ToArray

        Catch ex As Exception
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                              Environment.NewLine, _
                                              "V6.getClosingBalance ", _
                                              ex.Message, ex.StackTrace), _
                                              "Dortaza easy to e-file ST3", _
                               MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else

                MessageBox.Show("V6.getClosingBalance " & ex.Message, _
                                "Dortaza easy to e-file ST3", _
                MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' Rows added before an exception are still returned. With no rows added, this is an
            ' empty array, not Nothing.
            Return lR.ToArray

        End Try

    End Function

#End Region

#Region " Ver3 "

    ''' <summary>
    ''' Assembles the four education-cess sections: opening balance, credit taken, credit utilised
    ''' and closing balance. Each section is built by its own method, and the methods share no state
    ''' apart from the I3_* amounts and m_ReturnUnitPeriod.
    ''' </summary>
    Public Function getEduCessTakenAndUtilised_Ver3() As ST3V3.CENVATCREDUCESS

        Dim lR As New ST3V3.CENVATCREDUCESS

        Try
            With lR
                ' Sections are assigned in this order. If one call throws out to the Catch, the
                ' later sections stay unassigned on the returned object.
                .EDUOPENINGBALANCES = getOpeningBalance_Ver3()
                .EDUCREDITTAKENON = getCenvatCreditTaken_Ver3()
                .EDUCREDITUTILIZED = getCenvatCreditUtilized_Ver3()
                .EDUCENVATCLOBALS = getClosingBalance_Ver3()
            End With
            Return lR

        Catch ex As Exception
            MessageBox.Show("getCenvatTakenAndUtilised_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The object is returned even after a failure, holding only the sections assigned
            ' before the exception.
            Return lR
        End Try

    End Function

    ''' <summary>
    ''' Only I3_1_Second, Fourth, Fifth and Sixth are read; First and Third are never used. For
    ''' example, a monthly return with Fourth = 10, Fifth = 20.2 and Sixth = 30.7 gives JulJan "10",
    ''' AugFeb "20" and SepMar "31".
    ''' </summary>
    Public Function getOpeningBalance_Ver3() As ST3V3.T_GENERAL_DATA_TWO()

        Dim lR As New List(Of ST3V3.T_GENERAL_DATA_TWO)

        Try
            Dim aTwo As ST3V3.T_GENERAL_DATA_TWO = Nothing
            ' Monthly Ver3 returns have three rows, starting at JulJan. Any other period has a
            ' single JulJan row.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                aTwo = New ST3V3.T_GENERAL_DATA_TWO
                With aTwo
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_1_Fourth.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

                aTwo = New ST3V3.T_GENERAL_DATA_TWO
                With aTwo
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_1_Fifth.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

                aTwo = New ST3V3.T_GENERAL_DATA_TWO
                With aTwo
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_1_Sixth.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)
            Else
                ' For a non-monthly return, the lone JulJan row takes the I3_1_Second amount, not
                ' I3_1_Fourth.
                aTwo = New ST3V3.T_GENERAL_DATA_TWO
                With aTwo
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_1_Second.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)
            End If

            Return lR.ToArray

        Catch ex As Exception
            MessageBox.Show("getOpeningBalance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Fills the eight credit-taken elements, each from its own builder. Most of these builders
    ''' return period-row arrays; the specify element comes from the other-credit-taken details
    ''' text.
    ''' </summary>
    Public Function getCenvatCreditTaken_Ver3() As ST3V3.EDUCREDITTAKENON

        Dim lR As New ST3V3.EDUCREDITTAKENON

        Try
            With lR
                .EDUINPUTS = getInputs_Ver3()
                .EDUCAPITALGOODS = getCapitalGoods_Ver3()
                ' The thin wrappers read their I3_* arguments before entering the helper's Try. A
                ' property that throws while being read therefore reaches this Catch, and only the
                ' elements assigned before it are returned.
                .EDUDIRECTINPUTSERVICESRECDS = getDirectInputServices_Ver3()
                .EDUINPUTSERVICEDISTRIBUTORRECDS = getInputServiceDistributor_Ver3()
                .EDULTUINTERUNITTRANSFERS = getPaymentLtuInterUnitTransfer_Ver3()
                .EDUCREDITTAKENOTHERS = getOtherCreditTaken_Ver3()
                ' The specify element always holds a single JulJan row, whatever the return
                ' period.
                .PLEASESPECIFYS = getTakenSpecifys_Ver3()
                ' The total uses the FOUR row type, so it goes through getTotalRows_Ver3 rather
                ' than getRows_Ver3.
                .EDUTOTALS = getTotalCreditTaken_Ver3()
            End With
            Return lR

        Catch ex As Exception
            MessageBox.Show("getCenvatCreditTaken_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR
        End Try

    End Function

    ''' <summary>
    ''' Builds input credit rows from the I3_2_1 amounts: JulJan, AugFeb and SepMar from Fourth to
    ''' Sixth on monthly returns, otherwise one JulJan row from Second.
    ''' </summary>
    Public Function getInputs_Ver3() As ST3V3.T_GENERAL_DATA_TWO()

        Dim lR As New List(Of ST3V3.T_GENERAL_DATA_TWO)

        Try

            Dim aTwo As ST3V3.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                aTwo = New ST3V3.T_GENERAL_DATA_TWO
                With aTwo
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_2_1_Fourth.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

                aTwo = New ST3V3.T_GENERAL_DATA_TWO
                With aTwo
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_2_1_Fifth.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

                aTwo = New ST3V3.T_GENERAL_DATA_TWO
                With aTwo
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_2_1_Sixth.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)
            Else

                aTwo = New ST3V3.T_GENERAL_DATA_TWO
                With aTwo
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_2_1_Second.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)
            End If


                ' On success the array holds three rows for monthly returns and one for any other
                ' period.
                Return lR.ToArray

        Catch ex As Exception
            MessageBox.Show("getInputs_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds capital goods credit rows from the I3_2_2 amounts, with the same Ver3 period layout
    ''' as getInputs_Ver3.
    ''' </summary>
    Public Function getCapitalGoods_Ver3() As ST3V3.T_GENERAL_DATA_TWO()

        Dim lR As New List(Of ST3V3.T_GENERAL_DATA_TWO)

        Try
            Dim aTwo As ST3V3.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then


                aTwo = New ST3V3.T_GENERAL_DATA_TWO
                With aTwo
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_2_2_Fourth.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

                aTwo = New ST3V3.T_GENERAL_DATA_TWO
                With aTwo
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_2_2_Fifth.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

                aTwo = New ST3V3.T_GENERAL_DATA_TWO
                With aTwo
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_2_2_Sixth.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

            Else

                aTwo = New ST3V3.T_GENERAL_DATA_TWO
                With aTwo
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_2_2_Second.ToString("F0")
                    .DescriptionSpecified = False
                End With
                lR.Add(aTwo)

            End If

            Return lR.ToArray

        Catch ex As Exception
            MessageBox.Show("getCapitalGoods_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Direct input-service credit rows from the I3_2_3 fields.
    ''' </summary>
    Public Function getDirectInputServices_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' The arguments must be passed in the helper's order: Second, Fourth, Fifth, Sixth.
        ' Because all four are Double, a swap would compile and silently place amounts under the
        ' wrong periods.
        Return getRows_Ver3("getDirectInputServices_Ver3", I3_2_3_Second, I3_2_3_Fourth, I3_2_3_Fifth, I3_2_3_Sixth)
    End Function

    ''' <summary>
    ''' Credit received from an input service distributor, from the I3_2_4 fields.
    ''' </summary>
    Public Function getInputServiceDistributor_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' The method name string is only used as the prefix of the error message shown by the
        ' helper.
        Return getRows_Ver3("getInputServiceDistributor_Ver3", I3_2_4_Second, I3_2_4_Fourth, I3_2_4_Fifth, I3_2_4_Sixth)
    End Function

    ''' <summary>
    ''' Inter-unit transfer credit of a large taxpayer unit, from the I3_2_5 fields.
    ''' </summary>
    Public Function getPaymentLtuInterUnitTransfer_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' Reads the I3_2_5 amounts and uses the same helper, so the layout matches the other
        ' credit-taken rows.
        Return getRows_Ver3("getPaymentLtuInterUnitTransfer_Ver3", I3_2_5_Second, I3_2_5_Fourth, I3_2_5_Fifth, I3_2_5_Sixth)
    End Function

    ''' <summary>
    ''' Other credit taken, from the I3_2_6 fields.
    ''' </summary>
    Public Function getOtherCreditTaken_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' Reads the I3_2_6 amounts. The matching free-text line comes separately, from
        ' getTakenSpecifys_Ver3.
        Return getRows_Ver3("getOtherCreditTaken_Ver3", I3_2_6_Second, I3_2_6_Fourth, I3_2_6_Fifth, I3_2_6_Sixth)
    End Function

    ''' <summary>
    ''' Total credit taken, from the I3_2_7 fields.
    ''' </summary>
    Public Function getTotalCreditTaken_Ver3() As ST3V3.T_GENERAL_DATA_FOUR()
        ' The FOUR row type carries no Description flag, which is why totals go through a separate
        ' helper.
        Return getTotalRows_Ver3("getTotalCreditTaken_Ver3", I3_2_7_Second, I3_2_7_Fourth, I3_2_7_Fifth, I3_2_7_Sixth)
    End Function

    ''' <summary>
    ''' Credit utilised for education cess on goods and services, from the I3_3_1 fields.
    ''' </summary>
    Public Function getEduCessGoodsServicePayments_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' Reads the I3_3_1 amounts. With a monthly return, for example, I3_3_1_Fifth lands under
        ' AugFeb.
        Return getRows_Ver3("getEduCessGoodsServicePayments_Ver3", I3_3_1_Second, I3_3_1_Fourth, I3_3_1_Fifth, I3_3_1_Sixth)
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
        ' Reads the I3_3_3 amounts with the shared Ver3 layout.
        Return getRows_Ver3("getInterUnitTransferLtu_Ver3", I3_3_3_Second, I3_3_3_Fourth, I3_3_3_Fifth, I3_3_3_Sixth)
    End Function

    ''' <summary>
    ''' Other credit utilised, from the I3_3_4 fields.
    ''' </summary>
    Public Function getOtherCreditUtilized_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' Reads I3_3_4_Second, Fourth, Fifth and Sixth. The V6 builder for the same amounts also
        ' reads First and Third.
        Return getRows_Ver3("getOtherCreditUtilized_Ver3", I3_3_4_Second, I3_3_4_Fourth, I3_3_4_Fifth, I3_3_4_Sixth)
    End Function

    ''' <summary>
    ''' Total credit utilised, from the I3_3_5 fields.
    ''' </summary>
    Public Function getTotalCreditUtilized_Ver3() As ST3V3.T_GENERAL_DATA_FOUR()
        ' Reads the I3_3_5 totals into FOUR rows with the Ver3 layout.
        Return getTotalRows_Ver3("getTotalCreditUtilized_Ver3", I3_3_5_Second, I3_3_5_Fourth, I3_3_5_Fifth, I3_3_5_Sixth)
    End Function

    ''' <summary>
    ''' Closing balances, from the I3_4 fields.
    ''' </summary>
    Public Function getClosingBalance_Ver3() As ST3V3.T_GENERAL_DATA_FOUR()
        ' Returns closing balance rows from I3_4. getEduCessTakenAndUtilised_Ver3 stores them as
        ' the last section.
        Return getTotalRows_Ver3("getClosingBalance_Ver3", I3_4_Second, I3_4_Fourth, I3_4_Fifth, I3_4_Sixth)
    End Function

    ''' <summary>
    ''' The specify line for other credit taken, a single JulJan row as in getSpecification_Ver3.
    ''' </summary>
    Public Function getTakenSpecifys_Ver3() As ST3V3.T_GENERAL_DATA_SPEC()
        ' The details text is trimmed by the helper before it is stored.
        Return getSpecifys_Ver3("getTakenSpecifys_Ver3", OtherCreditTakenDetails)
    End Function

    ''' <summary>
    ''' Supplies the specify line for credit utilised from OtherCreditUtilizedDetails, as a single
    ''' JulJan row.
    ''' </summary>
    Public Function getUtilizedSpecifys_Ver3() As ST3V3.T_GENERAL_DATA_SPEC()
        Return getSpecifys_Ver3("getUtilizedSpecifys_Ver3", OtherCreditUtilizedDetails)
    End Function

    ''' <summary>
    ''' Fills the credit-utilised breakdown in the same order as V5_getCenvatCreditUtilized.
    ''' </summary>
    Public Function getCenvatCreditUtilized_Ver3() As ST3V3.EDUCREDITUTILIZED

        ' Six elements are filled. An exception raised while the arguments of a thin wrapper are
        ' being read stops here, and the elements after it stay unassigned.
        Dim lR As New ST3V3.EDUCREDITUTILIZED

        Try
            With lR
                .PYMNTEDUCESSGOODSSERVICES = getEduCessGoodsServicePayments_Ver3()
                .EDUIPCAPITALGOODSREMCLEARANCES = getInputCapitalGoodsPayments_Ver3()
                .EDUINTERUNITTRANSFERLTUS = getInterUnitTransferLtu_Ver3()
                ' The specify row is assigned before the other-utilised amounts. Each call is
                ' independent, so this order only affects which elements are set when an earlier
                ' call throws.
                .PLEASESPECIFYS = getUtilizedSpecifys_Ver3()
                .EDUCENVATUTILISEDOTHERS = getOtherCreditUtilized_Ver3()
                .EDUTOTALUTCRS = getTotalCreditUtilized_Ver3()
            End With
            Return lR

        Catch ex As Exception
            MessageBox.Show("getCenvatCreditUtilized_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR
        End Try

    End Function

    ''' <summary>
    ''' The Ver3 period layout of getOpeningBalance_Ver3: JulJan, AugFeb and SepMar from Fourth to
    ''' Sixth when monthly, otherwise one JulJan row from Second.
    ''' </summary>
    Private Function getRows_Ver3(ByVal caller As String, ByVal Second As Double, ByVal Fourth As Double, ByVal Fifth As Double, ByVal Sixth As Double) As ST3V3.T_GENERAL_DATA_TWO()
        ' Each call starts a new list, so the rows of one section never carry into another.
        Dim lR As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            ' The monthly test is the same one the Ver3 builders use, so all Ver3 sections for one
            ' return have the same number of rows.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Each object initializer creates a separate row instance, so the three rows never
                ' share state.
                lR.Add(New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .Value = Fourth.ToString("F0"), .DescriptionSpecified = False})
                lR.Add(New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .Value = Fifth.ToString("F0"), .DescriptionSpecified = False})
                lR.Add(New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .Value = Sixth.ToString("F0"), .DescriptionSpecified = False})
            Else
                ' Only Second is read in this branch. Fourth, Fifth and Sixth are passed in but
                ' unused.
                lR.Add(New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .Value = Second.ToString("F0"), .DescriptionSpecified = False})
            End If
            Return lR.ToArray
        Catch ex As Exception
            ' The caller name prefixes the message, so the dialog names the public method whose
            ' rows failed, not this helper.
            MessageBox.Show(caller & " " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Uses the same period layout as getRows_Ver3 but builds T_GENERAL_DATA_FOUR rows. These set
    ''' only Duration, DurationSpecified and Value.
    ''' </summary>
    Private Function getTotalRows_Ver3(ByVal caller As String, ByVal Second As Double, ByVal Fourth As Double, ByVal Fifth As Double, ByVal Sixth As Double) As ST3V3.T_GENERAL_DATA_FOUR()
        Dim lR As New List(Of ST3V3.T_GENERAL_DATA_FOUR)
        Try
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                lR.Add(New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = Fourth.ToString("F0")})
                lR.Add(New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.AugFeb, .DurationSpecified = True, .Value = Fifth.ToString("F0")})
                lR.Add(New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.SepMar, .DurationSpecified = True, .Value = Sixth.ToString("F0")})
            Else
                ' For example, a non-monthly return with Second = 4999.5 would write one JulJan
                ' row with the value rounded to a whole number.
                lR.Add(New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = Second.ToString("F0")})
            End If
            Return lR.ToArray
        Catch ex As Exception
            MessageBox.Show(caller & " " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Always builds exactly one JulJan row, whatever m_ReturnUnitPeriod is, holding the trimmed
    ''' details text. For example, "  refund note " is stored as "refund note".
    ''' </summary>
    Private Function getSpecifys_Ver3(ByVal caller As String, ByVal Details As String) As ST3V3.T_GENERAL_DATA_SPEC()
        Dim lR As New List(Of ST3V3.T_GENERAL_DATA_SPEC)
        Try
            ' Trim throws when the details are Nothing, which leaves an empty array after the message.
            lR.Add(New ST3V3.T_GENERAL_DATA_SPEC With {.Duration = ST3V3.T_GENERAL_DATA_SPECDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = Details.Trim})
            ' The array holds one row on success, or none after the exception described above.
            Return lR.ToArray
        Catch ex As Exception
            MessageBox.Show(caller & " " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lR.ToArray
        End Try
    End Function

#End Region

End Class
