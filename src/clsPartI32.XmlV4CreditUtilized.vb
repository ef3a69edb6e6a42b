' Builds the credit-utilized part of a V4 return from the class's numeric I3_3_1 to I3_3_5 values
' and one free-text detail string. V4_getCenvatCreditUtilized is the entry point: it calls one
' helper per section and stores each returned array on a new V4.EDUCREDITUTILIZED. Every numeric
' helper reads the shared m_ReturnUnitPeriod field. When it is Monthly the helper emits six
' entries, each tagged with a duration; for any other value it emits two, each formatted as a
' whole-number string. Each helper catches its own exceptions, shows a message box and returns the
' entries it had built. A bad value therefore yields a short array rather than a thrown error.
Partial Public Class clsPartI32
    Implements System.ComponentModel.INotifyPropertyChanged

    ' PartI Educessd Credit Utiilized
#Region "Cenvat Credit Utilized"
    ''' <summary>
    ''' Fills the six sections in a fixed order. Each helper catches its own exceptions, so a
    ''' failing section normally shows its own message and the later sections are still filled. The
    ''' outer Try only sees exceptions that escape a helper. If one does escape partway through, the
    ''' properties after it keep their defaults and the partly filled object is returned instead of
    ''' Nothing.
    ''' </summary>
    Private Function V4_getCenvatCreditUtilized() As V4.EDUCREDITUTILIZED
        Dim objRet = New V4.EDUCREDITUTILIZED
        Try
            ' Each property receives a new array built by the helper, and the class keeps no
            ' reference to it, so the caller alone owns the result.
            With objRet
                .PYMNTEDUCESSGOODSSERVICES = V4_getEduCessGoodsServicePayments()
                .EDUIPCAPITALGOODSREMCLEARANCES = V4_getInputCapitalGoodsPayments()
                .EDUINTERUNITTRANSFERLTUS = V4_getInterUnitTransferLtu()
                .PLEASESPECIFYS = V4_getUtilizedSpecifys()
                .EDUCENVATUTILISEDOTHERS = V4_getOtherCreditUtilized()
                ' The total comes from the stored I3_3_5 values and is not summed from the arrays
                ' above, so nothing here checks that it agrees with them.
                .EDUTOTALUTCRS = V4_getTotalCreditUtilized()
            End With
            Return objRet
        Catch ex As Exception
            ' The caller still receives objRet after the message, so the return value alone does
            ' not show that a failure occurred.
            MessageBox.Show("getCenvatCreditUtilized " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return objRet
        End Try
    End Function

    ''' <summary>
    ''' Makes one entry per reporting window for the I3_3_1 values. For Monthly, the six windows
    ''' AprOct through SepMar map in order to First through Sixth. For any other period, only AprOct
    ''' (from First) and JulJan (from Second) are produced.
    ''' </summary>
    Private Function V4_getEduCessGoodsServicePayments() As V4.T_GENERAL_DATA_TWO()
        Dim objRetList = New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            ' obj is reused only as a variable. A new instance is created before every With block,
            ' so each list item is a separate object and later assignments cannot overwrite
            ' earlier entries.
            Dim obj As V4.T_GENERAL_DATA_TWO = Nothing
            ' Only the exact Monthly value selects the six-window layout; every other enum value
            ' falls through to the two-window Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'Apr - Oct
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    ' Under the XmlSerializer ...Specified convention, True lets Duration appear
                    ' in the output and False keeps the unset Description out. With
                    ' DurationSpecified left False, the window tag would be lost even though
                    ' Duration is set.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 formats with zero decimal places, so a stored 1234.4 becomes "1234",
                    ' 1234.6 becomes "1235", and 0 becomes "0".
                    .Value = I3_3_1_First.ToString("F0")
                End With
                objRetList.Add(obj)
                'May - Nov
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Second.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jun - Dec
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Third.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jul - Jan
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fourth.ToString("F0")
                End With
                objRetList.Add(obj)
                'Aug - Feb
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fifth.ToString("F0")
                End With
                objRetList.Add(obj)
                'Sep - Mar
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Sixth.ToString("F0")
                End With
                objRetList.Add(obj)
            Else
                'Apr - Oct
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_First.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jul - Jan
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In the two-window layout the JulJan entry reads Second, not Fourth, so the
                    ' field suffix follows the entry's position rather than its calendar window.
                    .Value = I3_3_1_Second.ToString("F0")
                End With
                objRetList.Add(obj)
            End If
            ' ToArray copies the list into a new array of six entries for Monthly or two
            ' otherwise.
            Return objRetList.ToArray
        Catch ex As Exception
            ' Any entries added before the exception are still returned, so the array can be
            ' shorter than six or two. The message box is the only signal of the failure.
            MessageBox.Show("getEduCessGoodsServicePayments " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return objRetList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Same window layout and formatting as V4_getEduCessGoodsServicePayments, reading the I3_3_2
    ''' values instead.
    ''' </summary>
    Private Function V4_getInputCapitalGoodsPayments() As V4.T_GENERAL_DATA_TWO()
        Dim objRetList = New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim obj As V4.T_GENERAL_DATA_TWO = Nothing
            ' As in every numeric helper, the branch chooses between the six-window and two-window
            ' layouts, and AprOct is always the first entry.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'Apr - Oct
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_First.ToString("F0")
                End With
                objRetList.Add(obj)
                'May - Nov
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Second.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jun - Dec
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Third.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jul - Jan
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fourth.ToString("F0")
                End With
                objRetList.Add(obj)
                'Aug - Feb
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fifth.ToString("F0")
                End With
                objRetList.Add(obj)
                'Sep - Mar
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Sixth.ToString("F0")
                End With
                objRetList.Add(obj)
            Else
                'Apr - Oct
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_First.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jul - Jan
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In this two-window layout Second again supplies JulJan, keeping positions
                    ' aligned with the other sections.
                    .Value = I3_3_2_Second.ToString("F0")
                End With
                objRetList.Add(obj)
            End If
            Return objRetList.ToArray
        Catch ex As Exception
            MessageBox.Show("getInputCapitalGoodsPayments " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' A failure leaves whatever windows were already added, so this section's array may be
            ' shorter than the others.
            Return objRetList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Reads the I3_3_3 values with the same period-dependent layout. Each numeric helper uses the
    ''' same Duration order, so the nth entry of each array refers to the same window.
    ''' </summary>
    Private Function V4_getInterUnitTransferLtu() As V4.T_GENERAL_DATA_TWO()
        Dim objRetList = New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim obj As V4.T_GENERAL_DATA_TWO = Nothing
            ' m_ReturnUnitPeriod is read separately in each helper. If it changed between helper
            ' calls, the sections of one object could have different lengths.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'Apr - Oct
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_First.ToString("F0")
                End With
                objRetList.Add(obj)
                'May - Nov
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Second.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jun - Dec
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Third.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jul - Jan
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fourth.ToString("F0")
                End With
                objRetList.Add(obj)
                'Aug - Feb
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fifth.ToString("F0")
                End With
                objRetList.Add(obj)
                'Sep - Mar
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Sixth.ToString("F0")
                End With
                objRetList.Add(obj)
            Else
                'Apr - Oct
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_First.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jul - Jan
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Second feeds JulJan here, matching the other numeric helpers in the
                    ' non-monthly layout.
                    .Value = I3_3_3_Second.ToString("F0")
                End With
                objRetList.Add(obj)
            End If
            Return objRetList.ToArray
        Catch ex As Exception
            MessageBox.Show("getInterUnitTransferLtu " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The message text names this section so a short array can be traced to the helper
            ' that built it.
            Return objRetList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Unlike the numeric helpers, this ignores m_ReturnUnitPeriod and always yields at most one
    ''' AprOct entry holding the trimmed OtherCreditUtilizedDetails text. If that text is Nothing,
    ''' calling Trim throws; the catch then shows the message and an empty array is returned.
    ''' </summary>
    Private Function V4_getUtilizedSpecifys() As V4.T_GENERAL_DATA_SPEC()
        Dim objRetList = New List(Of V4.T_GENERAL_DATA_SPEC)
        Try
            Dim obj As V4.T_GENERAL_DATA_SPEC = Nothing
            obj = New V4.T_GENERAL_DATA_SPEC
            With obj
                .Duration = V4.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' Trim strips only leading and trailing white space, so "  freight  " becomes
                ' "freight". An all-blank string becomes an empty Value that is still added with
                ' its AprOct tag.
                .Value = OtherCreditUtilizedDetails.Trim
            End With
            objRetList.Add(obj)
            Return objRetList.ToArray
        Catch ex As Exception
            MessageBox.Show("getUtilizedSpecifys " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return objRetList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Reads the I3_3_4 values with the six-or-two window layout. Nothing here ties these amounts
    ''' to the single text entry from V4_getUtilizedSpecifys, so the text covers only AprOct while
    ''' the amounts may cover every window.
    ''' </summary>
    Private Function V4_getOtherCreditUtilized() As V4.T_GENERAL_DATA_TWO()
        Dim objRetList = New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim obj As V4.T_GENERAL_DATA_TWO = Nothing
            ' Same branch rule as the other numeric helpers: the exact Monthly value gives six
            ' windows, anything else gives two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'Apr - Oct
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_First.ToString("F0")
                End With
                objRetList.Add(obj)
                'May - Nov
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Second.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jun - Dec
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Third.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jul - Jan
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Fourth.ToString("F0")
                End With
                objRetList.Add(obj)
                'Aug - Feb
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Fifth.ToString("F0")
                End With
                objRetList.Add(obj)
                'Sep - Mar
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Sixth.ToString("F0")
                End With
                objRetList.Add(obj)
            Else
                'Apr - Oct
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_First.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jul - Jan
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Second supplies JulJan in the two-window layout.
                    .Value = I3_3_4_Second.ToString("F0")
                End With
                objRetList.Add(obj)
            End If
            Return objRetList.ToArray
        Catch ex As Exception
            MessageBox.Show("getOtherCreditUtilized " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The partial array is returned after the message, so V4_getCenvatCreditUtilized
            ' continues with the total section.
            Return objRetList.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds the total entries from I3_3_5 with the same window layout, but as T_GENERAL_DATA_FOUR
    ''' items. Only Duration, DurationSpecified and Value are set on each item, and no Description
    ''' flag is touched.
    ''' </summary>
    Private Function V4_getTotalCreditUtilized() As V4.T_GENERAL_DATA_FOUR()
        Dim objRetList = New List(Of V4.T_GENERAL_DATA_FOUR)
        Try
            Dim obj As V4.T_GENERAL_DATA_FOUR = Nothing
            ' Totals follow the same period rule, so their count matches the numeric sections
            ' built from the same m_ReturnUnitPeriod value.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                'Apr - Oct
                obj = New V4.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' Formatting happens at build time, so later changes to the I3_3_5 values
                    ' appear only after the builder is called again.
                    .Value = I3_3_5_First.ToString("F0")
                End With
                objRetList.Add(obj)
                'May - Nov
                obj = New V4.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_3_5_Second.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jun - Dec
                obj = New V4.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_3_5_Third.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jul - Jan
                obj = New V4.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_5_Fourth.ToString("F0")
                End With
                objRetList.Add(obj)
                'Aug - Feb
                obj = New V4.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_3_5_Fifth.ToString("F0")
                End With
                objRetList.Add(obj)
                'Sep - Mar
                obj = New V4.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_3_5_Sixth.ToString("F0")
                End With
                objRetList.Add(obj)
            Else
                'Apr - Oct
                obj = New V4.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_3_5_First.ToString("F0")
                End With
                objRetList.Add(obj)
                'Jul - Jan
                obj = New V4.T_GENERAL_DATA_FOUR
                With obj
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    ' As in every numeric helper, Second fills JulJan when the period is not
                    ' Monthly.
                    .Value = I3_3_5_Second.ToString("F0")
                End With
                objRetList.Add(obj)
            End If
            Return objRetList.ToArray
        Catch ex As Exception
            ' Entries added before the exception are kept, so a failure here can leave fewer
            ' totals than the other sections have windows.
            MessageBox.Show("getTotalCreditUtilized " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return objRetList.ToArray
        End Try

    End Function

#End Region

End Class
