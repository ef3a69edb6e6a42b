' Converts amounts held on this partial class into arrays of period-tagged entries for the V6 XML
' types, and assembles a CREDITUTILIZED object from a set of such arrays. Four of the five array
' getters check m_ReturnUnitPeriod. Monthly yields six entries from the First through Sixth
' fields, and any other value yields two entries from First and Second. Amounts are written as
' whole-number strings using the F0 format. Every method catches its own exceptions, reports them
' in a message box, and then returns whatever it had built up to that point.
Imports System.ComponentModel
Partial Public Class clsPartI31
    Implements INotifyPropertyChanged


#Region "V6 getter"

#Region "Part I of Form ST-3"
#Region "CenVat"

#Region "Eligible Credit for this Quarter Taken"

    ''' <summary>
    ''' Builds the other-credit-taken entries from the I3_2_6 fields. With Monthly, the six fields
    ''' map in order to AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar. Otherwise only First and
    ''' Second are read, tagged AprOct and JulJan. For example, a non-monthly return with First =
    ''' 500 and Second = 0 gives two entries: AprOct "500" and JulJan "0".
    ''' </summary>
    Friend Function V6_getOtherCreditTaken() As V6.T_GENERAL_DATA_TWO()
        ' Declared outside the Try so that the Return after the Catch can still hand back the
        ' entries added before a failure.
        Dim lstOtherCreditTaken As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim _OtherCreditTaken As V6.T_GENERAL_DATA_TWO = Nothing
            ' Any value of m_ReturnUnitPeriod other than Monthly takes the two-entry branch
            ' further down.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' A new instance is created for every entry. If one object were reused, every list
                ' element would be the same reference and all of them would carry the last value
                ' written.
                _OtherCreditTaken = New V6.T_GENERAL_DATA_TWO
                With _OtherCreditTaken
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    ' Under the XmlSerializer Specified convention, DurationSpecified = True makes
                    ' Duration get written, and DescriptionSpecified = False keeps Description
                    ' from being written.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 rounds to no decimal places and adds no group separators. An amount of
                    ' 1234.6 becomes "1235", and 1234.4 becomes "1234".
                    .Value = I3_2_6_First.ToString("F0")
                End With
                lstOtherCreditTaken.Add(_OtherCreditTaken)

                _OtherCreditTaken = New V6.T_GENERAL_DATA_TWO
                With _OtherCreditTaken
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Second.ToString("F0")
                End With
                lstOtherCreditTaken.Add(_OtherCreditTaken)

                _OtherCreditTaken = New V6.T_GENERAL_DATA_TWO
                With _OtherCreditTaken
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Third.ToString("F0")
                End With
                lstOtherCreditTaken.Add(_OtherCreditTaken)

                _OtherCreditTaken = New V6.T_GENERAL_DATA_TWO
                With _OtherCreditTaken
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Fourth.ToString("F0")
                End With
                lstOtherCreditTaken.Add(_OtherCreditTaken)

                _OtherCreditTaken = New V6.T_GENERAL_DATA_TWO
                With _OtherCreditTaken
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Fifth.ToString("F0")
                End With
                lstOtherCreditTaken.Add(_OtherCreditTaken)

                _OtherCreditTaken = New V6.T_GENERAL_DATA_TWO
                With _OtherCreditTaken
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Sixth.ToString("F0")
                End With
                lstOtherCreditTaken.Add(_OtherCreditTaken)

            Else
                ' Here the second tag is JulJan, not MayNov, so the Second field is filed under a
                ' different period than in the monthly branch.
                _OtherCreditTaken = New V6.T_GENERAL_DATA_TWO
                With _OtherCreditTaken
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_First.ToString("F0")
                End With
                lstOtherCreditTaken.Add(_OtherCreditTaken)

                _OtherCreditTaken = New V6.T_GENERAL_DATA_TWO
                With _OtherCreditTaken
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_6_Second.ToString("F0")
                End With
                lstOtherCreditTaken.Add(_OtherCreditTaken)
            End If
            ' Normal exit. ToArray returns a new array, so later changes to the list cannot reach
            ' the caller.
            Return lstOtherCreditTaken.ToArray
        Catch ex As Exception
            ' With a debugger attached, the box shows the method tag, the message and the stack
            ' trace. The OKCancel result is never read, so either button simply continues.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getOtherCreditTaken ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the method tag and the message are shown, as an
                ' information box.
                MessageBox.Show("V6.getOtherCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, _
                                MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after an exception. It returns the entries added before the failure, which
        ' may be none, so callers can get fewer than the six or two entries the branches build.
        Return lstOtherCreditTaken.ToArray
    End Function

    ''' <summary>
    ''' Always returns exactly one free-text entry tagged AprOct, whatever the return period.
    ''' </summary>
    Friend Function V6_getTakenSpecifys() As V6.T_GENERAL_DATA_SPEC()
        Dim lstTakenSpecifys As New List(Of V6.T_GENERAL_DATA_SPEC)
        Try
            Dim _takenSpecifys As V6.T_GENERAL_DATA_SPEC = Nothing

            _takenSpecifys = New V6.T_GENERAL_DATA_SPEC
            With _takenSpecifys
                .Duration = V6.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' Trim removes leading and trailing white space from the free text. If
                ' OtherCreditTakenDetails is Nothing, the call throws, and the Catch path returns
                ' an empty array.
                .Value = OtherCreditTakenDetails.Trim
            End With
            lstTakenSpecifys.Add(_takenSpecifys)
            ' Normal exit with the single AprOct entry.
            Return lstTakenSpecifys.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTakenSpecifys ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTakenSpecifys " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, _
                                MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after an exception. The single Add comes after all the property settings,
        ' so a failure while filling the entry leaves this array empty.
        Return lstTakenSpecifys.ToArray
    End Function

    ''' <summary>
    ''' Builds the total-credit-taken entries from the I3_2_7 fields, using the same six-or-two
    ''' period layout as V6_getOtherCreditTaken. The element type here is T_GENERAL_DATA_FOUR, and
    ''' no DescriptionSpecified flag is set on these entries.
    ''' </summary>
    Friend Function V6_getTotalCreditTaken() As V6.T_GENERAL_DATA_FOUR()
        Dim lstTotalCreditTaken As New List(Of V6.T_GENERAL_DATA_FOUR)
        Try
            Dim _TotalCreditTaken As V6.T_GENERAL_DATA_FOUR = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                _TotalCreditTaken = New V6.T_GENERAL_DATA_FOUR
                With _TotalCreditTaken
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' The amount is rounded with F0 on its own, so 999.5-style fractions are
                    ' settled per entry rather than on any sum.
                    .Value = I3_2_7_First.ToString("F0")
                End With
                lstTotalCreditTaken.Add(_TotalCreditTaken)

                _TotalCreditTaken = New V6.T_GENERAL_DATA_FOUR
                With _TotalCreditTaken
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_2_7_Second.ToString("F0")
                End With
                lstTotalCreditTaken.Add(_TotalCreditTaken)

                _TotalCreditTaken = New V6.T_GENERAL_DATA_FOUR
                With _TotalCreditTaken
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_2_7_Third.ToString("F0")
                End With
                lstTotalCreditTaken.Add(_TotalCreditTaken)

                _TotalCreditTaken = New V6.T_GENERAL_DATA_FOUR
                With _TotalCreditTaken
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_2_7_Fourth.ToString("F0")
                End With
                lstTotalCreditTaken.Add(_TotalCreditTaken)

                _TotalCreditTaken = New V6.T_GENERAL_DATA_FOUR
                With _TotalCreditTaken
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_2_7_Fifth.ToString("F0")
                End With
                lstTotalCreditTaken.Add(_TotalCreditTaken)

                _TotalCreditTaken = New V6.T_GENERAL_DATA_FOUR
                With _TotalCreditTaken
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_2_7_Sixth.ToString("F0")
                End With
                lstTotalCreditTaken.Add(_TotalCreditTaken)

            Else
                ' Non-monthly case: First becomes AprOct and Second becomes JulJan. Third through
                ' Sixth are not read, so values left in them never reach the output.
                _TotalCreditTaken = New V6.T_GENERAL_DATA_FOUR
                With _TotalCreditTaken
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_2_7_First.ToString("F0")
                End With
                lstTotalCreditTaken.Add(_TotalCreditTaken)

                _TotalCreditTaken = New V6.T_GENERAL_DATA_FOUR
                With _TotalCreditTaken
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_2_7_Second.ToString("F0")
                End With
                lstTotalCreditTaken.Add(_TotalCreditTaken)
            End If
            ' Normal exit with six entries for Monthly or two otherwise.
            Return lstTotalCreditTaken.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTotalCreditTaken ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTotalCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, _
                                MessageBoxIcon.Information)
            End If
        End Try
        ' Returns the entries built before an exception, possibly none.
        Return lstTotalCreditTaken.ToArray
    End Function

#End Region

    ''' <summary>
    ''' Collects the utilized-credit sections into one CREDITUTILIZED object by calling ten getters
    ''' in turn and storing each result on its matching property. The shown array getters catch
    ''' their own exceptions and return partial arrays, so one failing section still leaves the
    ''' later properties to be filled.
    ''' </summary>
    Friend Function V6_getCenvatCREDITUTILIZED() As V6.CREDITUTILIZED
        ' Created before the Try so that the object, with whatever properties were set before an
        ' exception, can still be returned at the end.
        Dim _CenvatCREDITUTILIZED As New V6.CREDITUTILIZED
        Try
            With _CenvatCREDITUTILIZED
                ' STPYMNTS and EDCESSPYMNTS come from getters in this class that both read
                ' m_ReturnUnitPeriod. Both arrays therefore have the same entry count and period
                ' tags, unless one of them failed partway.
                .STPYMNTS = V6_getSTaxPayments()
                .EDCESSPYMNTS = V6_getEduCessPayments()
                .SHECCESSPYMNTS = V6_getSHECPayments()
                .EXCISEPYMNTS = V6_getExcisePayments()
                .IPCAPITALGOODSREMCLEARANCES = V6_getClearanceOfInputGoodsCapGoods()
                .INTERUNITTRANSFERLTUS = V6_getUtilizedLtuInterUnitTransfer()
                .FIVEBPAYMENTRULESIXS = V6_getRule6_3Payment()
                .PLEASESPECIFYS = V6_getUtilizedSpecifys()
                .CENVATUTILISEDOTHERS = V6_getOtherCREDITUTILIZED()
                .TOTALUTCRS = V6_getTotalCREDITUTILIZED()
            End With
            ' Normal exit with all ten properties assigned.
            Return _CenvatCREDITUTILIZED
        Catch ex As Exception
            ' This Catch runs only for an exception that escapes a getter or a property
            ' assignment. Properties listed after the failing one stay at their defaults.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getCenvatCREDITUTILIZED ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getCenvatCREDITUTILIZED " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, _
                                MessageBoxIcon.Information)
            End If
        End Try
        ' After a failure, returns the partly filled object. It is never Nothing, because it is
        ' constructed before the Try.
        Return _CenvatCREDITUTILIZED
    End Function

    ''' <summary>
    ''' Builds the STPYMNTS array from the I3_3_1 fields, using the same six-or-two period layout as
    ''' the credit-taken getters.
    ''' </summary>
    Friend Function V6_getSTaxPayments() As V6.T_GENERAL_DATA_TWO()
        Dim lstSTaxPayments As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim _sTaxPayments As V6.T_GENERAL_DATA_TWO = Nothing
            ' Monthly: one entry per tag, from First through Sixth in the order AprOct, MayNov,
            ' JunDec, JulJan, AugFeb, SepMar.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                _sTaxPayments = New V6.T_GENERAL_DATA_TWO
                With _sTaxPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_First.ToString("F0")
                End With
                lstSTaxPayments.Add(_sTaxPayments)

                _sTaxPayments = New V6.T_GENERAL_DATA_TWO
                With _sTaxPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Second.ToString("F0")
                End With
                lstSTaxPayments.Add(_sTaxPayments)

                _sTaxPayments = New V6.T_GENERAL_DATA_TWO
                With _sTaxPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Third.ToString("F0")
                End With
                lstSTaxPayments.Add(_sTaxPayments)

                _sTaxPayments = New V6.T_GENERAL_DATA_TWO
                With _sTaxPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fourth.ToString("F0")
                End With
                lstSTaxPayments.Add(_sTaxPayments)

                _sTaxPayments = New V6.T_GENERAL_DATA_TWO
                With _sTaxPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fifth.ToString("F0")
                End With
                lstSTaxPayments.Add(_sTaxPayments)

                _sTaxPayments = New V6.T_GENERAL_DATA_TWO
                With _sTaxPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Sixth.ToString("F0")
                End With
                lstSTaxPayments.Add(_sTaxPayments)

            Else
                ' Non-monthly case: First and Second become AprOct and JulJan. Third through Sixth
                ' are ignored even if they hold non-zero amounts.
                _sTaxPayments = New V6.T_GENERAL_DATA_TWO
                With _sTaxPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_First.ToString("F0")
                End With
                lstSTaxPayments.Add(_sTaxPayments)

                _sTaxPayments = New V6.T_GENERAL_DATA_TWO
                With _sTaxPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Second.ToString("F0")
                End With
                lstSTaxPayments.Add(_sTaxPayments)

            End If
            ' Normal exit with six entries for Monthly or two otherwise.
            Return lstSTaxPayments.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSTaxPayments ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSTaxPayments " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, _
                                MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after an exception. It returns whatever entries were added before it,
        ' possibly none.
        Return lstSTaxPayments.ToArray
    End Function

    ''' <summary>
    ''' Builds the EDCESSPYMNTS array from the I3_3_2 fields with the same period layout. For a
    ''' monthly return with Fourth = 12.7, the JulJan entry reads "13".
    ''' </summary>
    Friend Function V6_getEduCessPayments() As V6.T_GENERAL_DATA_TWO()
        Dim lstEduCessPayments As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim _EduCessPayments As V6.T_GENERAL_DATA_TWO = Nothing
            ' The entry count follows m_ReturnUnitPeriod in the same way as in V6_getSTaxPayments,
            ' so the two payment arrays stay aligned tag for tag.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                _EduCessPayments = New V6.T_GENERAL_DATA_TWO
                With _EduCessPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_First.ToString("F0")
                End With
                lstEduCessPayments.Add(_EduCessPayments)

                _EduCessPayments = New V6.T_GENERAL_DATA_TWO
                With _EduCessPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Second.ToString("F0")
                End With
                lstEduCessPayments.Add(_EduCessPayments)

                _EduCessPayments = New V6.T_GENERAL_DATA_TWO
                With _EduCessPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Third.ToString("F0")
                End With
                lstEduCessPayments.Add(_EduCessPayments)

                _EduCessPayments = New V6.T_GENERAL_DATA_TWO
                With _EduCessPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fourth.ToString("F0")
                End With
                lstEduCessPayments.Add(_EduCessPayments)

                _EduCessPayments = New V6.T_GENERAL_DATA_TWO
                With _EduCessPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fifth.ToString("F0")
                End With
                lstEduCessPayments.Add(_EduCessPayments)

                _EduCessPayments = New V6.T_GENERAL_DATA_TWO
                With _EduCessPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Sixth.ToString("F0")
                End With
                lstEduCessPayments.Add(_EduCessPayments)

            Else
                ' Non-monthly case: only First and Second are read, tagged AprOct and JulJan.
                _EduCessPayments = New V6.T_GENERAL_DATA_TWO
                With _EduCessPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_First.ToString("F0")
                End With
                lstEduCessPayments.Add(_EduCessPayments)

                _EduCessPayments = New V6.T_GENERAL_DATA_TWO
                With _EduCessPayments
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Second.ToString("F0")
                End With
                lstEduCessPayments.Add(_EduCessPayments)
            End If
            ' Normal exit with six entries for Monthly or two otherwise.
            Return lstEduCessPayments.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessPayments ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessPayments " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, _
                                MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after an exception. It returns the entries added before the failure, which
        ' may be fewer than the branch would build, or none.
        Return lstEduCessPayments.ToArray
    End Function

#End Region
#End Region
#End Region

End Class
