' Turns the I3_2_7, I3_3_1, I3_3_2 and I3_3_3 amounts and the other-credit details text into
' arrays of V5 entries, each tagged with a Duration, and gathers several of these arrays into one
' credit-utilised container. Each amount getter checks m_ReturnUnitPeriod first. A monthly return
' gives six entries from the First to Sixth fields, one for each Duration from AprOct to SepMar.
' Any other return gives two entries, First as AprOct and Second as JulJan. Every method catches
' its own exceptions, shows a message box and returns what it has built so far instead of
' throwing.
Imports System.Xml.Serialization
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.ComponentModel

Partial Public Class clsPartI33 : Implements System.ComponentModel.INotifyPropertyChanged

#Region "V5"
    ''' <summary>
    ''' Builds the period entries for the I3_2_7 amounts using T_GENERAL_DATA_FOUR, which, unlike
    ''' the other getters here, sets no DescriptionSpecified flag. The list is declared outside the
    ''' Try so that the Catch can still return the entries added before a failure.
    ''' </summary>
    Private Function V5_getTotalCreditTaken() As V5.T_GENERAL_DATA_FOUR()
        ' Entries are added in Duration order, and that order is kept in the array returned by
        ' ToArray.
        Dim GenDataFoursList As New List(Of V5.T_GENERAL_DATA_FOUR)
        Try
            Dim GenDataFour As V5.T_GENERAL_DATA_FOUR = Nothing

            ' Only the Monthly value of m_ReturnUnitPeriod takes this branch. Every other value,
            ' whatever its name, falls to the two-entry Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                GenDataFour = New V5.T_GENERAL_DATA_FOUR
                With GenDataFour
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    ' With XmlSerializer, a matching Specified flag set to True makes the Duration
                    ' value get written. If it is left False, the entry is serialised without its
                    ' period.
                    .DurationSpecified = True
                    ' F0 formats the amount with no decimal places and no group separators, so
                    ' 1234.6 is written as "1235" and 1234.4 as "1234".
                    .Value = I3_2_7_First.ToString("F0")
                End With
                GenDataFoursList.Add(GenDataFour)

                ' Each entry is a new instance. Reusing the previous object would make every list
                ' slot point to the same entry, and all of them would end up showing the last
                ' period.
                GenDataFour = New V5.T_GENERAL_DATA_FOUR
                With GenDataFour
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_2_7_Second.ToString("F0")
                End With
                GenDataFoursList.Add(GenDataFour)

                GenDataFour = New V5.T_GENERAL_DATA_FOUR
                With GenDataFour
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_2_7_Third.ToString("F0")
                End With
                GenDataFoursList.Add(GenDataFour)

                GenDataFour = New V5.T_GENERAL_DATA_FOUR
                With GenDataFour
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_2_7_Fourth.ToString("F0")
                End With
                GenDataFoursList.Add(GenDataFour)

                GenDataFour = New V5.T_GENERAL_DATA_FOUR
                With GenDataFour
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_2_7_Fifth.ToString("F0")
                End With
                GenDataFoursList.Add(GenDataFour)

                GenDataFour = New V5.T_GENERAL_DATA_FOUR
                With GenDataFour
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_2_7_Sixth.ToString("F0")
                End With
                GenDataFoursList.Add(GenDataFour)
            Else
                ' In the non-monthly layout only two slots exist. The Second field goes to JulJan
                ' here, not to MayNov as it does in the monthly branch, so Third to Sixth are not
                ' read at all.
                GenDataFour = New V5.T_GENERAL_DATA_FOUR
                With GenDataFour
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_2_7_First.ToString("F0")
                End With
                GenDataFoursList.Add(GenDataFour)

                GenDataFour = New V5.T_GENERAL_DATA_FOUR
                With GenDataFour
                    ' Example: a non-monthly return with I3_2_7_First = 500 and I3_2_7_Second =
                    ' 700 yields two entries, AprOct "500" and JulJan "700".
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_2_7_Second.ToString("F0")
                End With
                GenDataFoursList.Add(GenDataFour)

            End If

            ' A successful call returns six elements for a monthly return and two for any other.
            Return GenDataFoursList.ToArray

        Catch ex As Exception
            ' With a debugger attached the box shows the method tag, the message and the stack
            ' trace on separate lines. Otherwise the user sees only the tag and the message.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTotalCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTotalCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The result may be partial or empty. For example, if the fourth monthly entry throws,
            ' the array holds only AprOct, MayNov and JunDec.
            Return GenDataFoursList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Fills one SHECCREDITUTILIZED object by calling a getter for each of its array properties,
    ''' one after another in a fixed order.
    ''' </summary>
    Private Function V5_getCenvatCreditUtilized() As V5.SHECCREDITUTILIZED
        Dim SHECCREDITUTILIZED As New V5.SHECCREDITUTILIZED
        Try
            ' The getters in this file catch their own exceptions and still return an array. If
            ' any assignment here does throw, the properties set before it stay filled and the
            ' later ones keep their default values.
            With SHECCREDITUTILIZED
                ' The payments, capital-goods and inter-unit rows each carry one entry per period.
                ' Their lengths therefore follow the same six-or-two rule as m_ReturnUnitPeriod.
                .PYMNTSHECCESSGOODSSERVICES = V5_getEduCessGoodsServicePayments()
                .SHECIPCAPITALGOODSREMCLEARANCES = V5_getInputCapitalGoodsPayments()
                .SHECINTERUNITTRANSFERLTUS = V5_getInterUnitTransferLtu()
                ' Unlike the amount rows, this row always holds a single AprOct entry, whatever
                ' the period type.
                .PLEASESPECIFYS = V5_getUtilizedSpecifys()
                .SHECCENVATUTILISEDOTHERS = V5_getOtherCreditUtilized()
                .SHECTOTALUTCRS = V5_getTotalCreditUtilized()
            End With

            ' The same instance that was built above is returned, whether or not the call
            ' succeeded.
            Return SHECCREDITUTILIZED

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getCenvatCreditUtilized ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getCenvatCreditUtilized " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the container even after an error, so callers never receive Nothing from
            ' this method.
            Return SHECCREDITUTILIZED
        End Try
    End Function

    ''' <summary>
    ''' Builds the period entries for the I3_3_1 amounts, in the same layout as the other
    ''' T_GENERAL_DATA_TWO getters.
    ''' </summary>
    Private Function V5_getEduCessGoodsServicePayments() As V5.T_GENERAL_DATA_TWO()
        Dim GenDataTwosList As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim GenDataTwo As V5.T_GENERAL_DATA_TWO = Nothing
            ' The branch decides both how many entries are built and which Duration each source
            ' field is tagged with.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    ' Setting DescriptionSpecified to False stops XmlSerializer from writing a
                    ' Description. Only Duration and Value are emitted for these amount rows.
                    .DescriptionSpecified = False
                    ' Rounded to whole units by F0. For example, 99.5 gives "100" or "99"
                    ' depending on whether the field is Decimal or Double and on the runtime's
                    ' rounding rule.
                    .Value = I3_3_1_First.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Second.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Third.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fourth.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fifth.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Sixth.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)
            Else
                ' The non-monthly layout again uses only First (AprOct) and Second (JulJan).
                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_First.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Second.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

            End If

            ' Returns six elements for a monthly return and two otherwise.
            Return GenDataTwosList.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getEduCessGoodsServicePayments ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessGoodsServicePayments " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After a failure, the caller receives only the entries added before the exception.
            Return GenDataTwosList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the period entries for the I3_3_2 amounts, with the same Duration mapping and error
    ''' handling as V5_getEduCessGoodsServicePayments.
    ''' </summary>
    Private Function V5_getInputCapitalGoodsPayments() As V5.T_GENERAL_DATA_TWO()
        Dim GenDataTwosList As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim GenDataTwo As V5.T_GENERAL_DATA_TWO = Nothing
            ' Monthly returns read I3_3_2_First through I3_3_2_Sixth. Other returns read only
            ' First and Second.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Each Value is text: the amount is formatted to a whole number before it is
                    ' stored.
                    .Value = I3_3_2_First.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Second.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Third.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fourth.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fifth.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Sixth.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)
            Else
                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_First.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                ' In this branch Second is labelled JulJan, so a non-monthly value of 250 appears
                ' as JulJan "250".
                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Second.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

            End If

            Return GenDataTwosList.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getInputCapitalGoodsPayments ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getInputCapitalGoodsPayments " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the partial list if building an entry throws.
            Return GenDataTwosList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the period entries for the I3_3_3 amounts, laid out the same way as the two getters
    ''' above.
    ''' </summary>
    Private Function V5_getInterUnitTransferLtu() As V5.T_GENERAL_DATA_TWO()
        Dim GenDataTwosList As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim GenDataTwo As V5.T_GENERAL_DATA_TWO = Nothing
            ' The six-entry and two-entry layouts must match those of the other rows so that each
            ' Duration lines up across the container.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Formatted with F0, so fractional amounts are rounded to whole numbers.
                    .Value = I3_3_3_First.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Second.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Third.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fourth.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fifth.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Sixth.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)
            Else
                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_First.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

                ' Only two entries exist for a non-monthly return. I3_3_3_Third to Sixth are
                ' ignored in this case.
                GenDataTwo = New V5.T_GENERAL_DATA_TWO
                With GenDataTwo
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Second.ToString("F0")
                End With
                GenDataTwosList.Add(GenDataTwo)

            End If

            Return GenDataTwosList.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getInterUnitTransferLtu ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getInterUnitTransferLtu " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Whatever was added before the error is returned, which can be an empty array.
            Return GenDataTwosList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Wraps the free-text details of other credit utilised in a single-element T_GENERAL_DATA_SPEC
    ''' array. Unlike the amount getters, it does not check m_ReturnUnitPeriod.
    ''' </summary>
    Private Function V5_getUtilizedSpecifys() As V5.T_GENERAL_DATA_SPEC()
        Dim T_GENERAL_DATA_SPECsList As New List(Of V5.T_GENERAL_DATA_SPEC)
        Try
            Dim GenDataSpec As V5.T_GENERAL_DATA_SPEC = Nothing
            GenDataSpec = New V5.T_GENERAL_DATA_SPEC
            With GenDataSpec
                ' The entry is always tagged AprOct, for monthly and non-monthly returns alike.
                .Duration = V5.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' Surrounding whitespace is removed before filing.
                .Value = OtherCreditUtilizedDetails.Trim
            End With
            ' Exactly one entry is added on success, so the array length is always one.
            T_GENERAL_DATA_SPECsList.Add(GenDataSpec)

            ' The text is passed through as it is apart from the Trim. No length or content check
            ' is made here.
            Return T_GENERAL_DATA_SPECsList.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getUtilizedSpecifys ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getUtilizedSpecifys " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' If OtherCreditUtilizedDetails is Nothing, calling Trim throws a
            ' NullReferenceException. In that case the entry is never added and this returns an
            ' empty array.
            Return T_GENERAL_DATA_SPECsList.ToArray
        End Try
    End Function
#End Region
End Class
