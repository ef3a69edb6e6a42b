#Region "Imports"


Imports System.Xml.Serialization

Imports System.ComponentModel

#End Region

Partial Public Class clsPartI31
    Implements INotifyPropertyChanged

#Region "V4 "
    ''' <summary>
    ''' Assembles the utilized-credit block with one call per payment type. If any call throws, a
    ''' message is shown and the object is still returned. Fields assigned before the failure are
    ''' kept and the rest stay at their defaults.
    ''' </summary>
    Private Function V4_getCenvatCreditUtilized() As V4.CREDITUTILIZED
        ' Declared outside the Try because a variable declared inside it would be out of scope in
        ' the Catch, and the Catch has to return this same object.
        Dim mCreditUtilized As New V4.CREDITUTILIZED
        Try
            With mCreditUtilized
                ' The first six assignments each call a method that branches on
                ' m_ReturnUnitPeriod. Each array therefore holds six entries for a monthly return
                ' and two otherwise, as long as that field keeps one value through this whole
                ' sequence.
                .STPYMNTS = V4_getSTaxPayments()
                .EDCESSPYMNTS = V4_getEduCessPayments()
                .SHECCESSPYMNTS = V4_getSHECPayments()
                .EXCISEPYMNTS = V4_getExcisePayments()
                .IPCAPITALGOODSREMCLEARANCES = V4_getClearanceOfInputGoodsCapGoods()
                .INTERUNITTRANSFERLTUS = V4_getUtilizedLtuInterUnitTransfer()
                .FIVEBPAYMENTRULESIXS = V4_getRule6_3Payment()
                .PLEASESPECIFYS = V4_getUtilizedSpecifys()
                .CENVATUTILISEDOTHERS = V4_getOtherCreditUtilized()
                ' TOTALUTCRS is filled by its own call. Nothing in this method adds up the
                ' per-period arrays assigned above.
                .TOTALUTCRS = V4_getTotalCreditUtilized()
            End With
            ' Every call above handles its own errors except where a call is not shown here, so
            ' this line is normally reached with all fields assigned.
            Return mCreditUtilized
        Catch ex As Exception
            ' MessageBox.Show is modal, so the return below runs only after the user closes the
            ' box. The text is the method name without its V4_ prefix, followed by the exception
            ' message.
            MessageBox.Show("getCenvatCreditUtilized " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Both paths return the same non-Nothing object. The message box is the only sign that
            ' the assignments after the failing call were skipped.
            Return mCreditUtilized
        End Try
    End Function

    ''' <summary>
    ''' Service-tax payments, fed from the I3_3_1 fields. A monthly return yields six entries, any
    ''' other return yields two. On an exception the entries added so far are returned after a
    ''' message, so the caller can receive fewer entries than expected.
    ''' </summary>
    Private Function V4_getSTaxPayments() As V4.T_GENERAL_DATA_TWO()
        ' Entries are written in list order, so the order of the Add calls sets the order of the
        ' periods in the filing file.
        Dim mr As New List(Of V4.T_GENERAL_DATA_TWO)
        ' The list is created before the Try so the Catch can hand it back. Its contents then
        ' match exactly the Add calls that finished.
        Try
            ' Starts as Nothing and is replaced by a fresh instance before each entry is filled,
            ' so no entry shares an object with another.
            Dim itm As V4.T_GENERAL_DATA_TWO = Nothing
            ' Only Monthly takes the six-entry branch. Every other period value falls through to
            ' the two-entry branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Each entry needs its own New instance. Reusing one object would put the same
                ' reference in the list repeatedly, and every entry would show the last values
                ' set.
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    ' In the monthly branch the six fields map in order onto six Duration values:
                    ' First to AprOct, Second to MayNov, Third to JunDec, Fourth to JulJan, Fifth
                    ' to AugFeb, Sixth to SepMar.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    ' With XmlSerializer, a False Specified flag leaves that optional member out
                    ' of the output. Duration must be flagged True or the entry carries no period.
                    ' Description is left out of every entry.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" rounds to a whole number with no fraction digits and no group
                    ' separators, e.g. 1234.4 becomes "1234".
                    .Value = I3_3_1_First.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Second.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Third.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fourth.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fifth.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Sixth.ToString("F0")
                End With
                ' After this Add the list holds six entries, one for each Duration value, with
                ' SepMar as the last element of the returned array.
                mr.Add(itm)
            Else
                ' In this branch only I3_3_1_First and I3_3_1_Second are read. The Third to Sixth
                ' fields are ignored whatever they hold.
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_First.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    ' Here JulJan takes its value from the Second field, while the monthly branch
                    ' fills JulJan from the Fourth field. The field that feeds a given Duration
                    ' depends on the return period.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Second.ToString("F0")
                End With
                mr.Add(itm)
            End If
            ' ToArray copies the list into a new array of exactly its count. A call that completes
            ' returns six elements for a monthly return and two otherwise.
            Return mr.ToArray
        Catch ex As Exception
            ' The method name in the message is the only clue to which section failed. The return
            ' below still hands back whatever was built before the error.
            MessageBox.Show("getSTaxPayments " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' After a throw partway through, the array holds only the entries added before it.
            ' That is anywhere from zero up to one fewer than the branch would produce, and the
            ' missing periods are simply absent from the output.
            Return mr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Education cess payments, fed from the I3_3_2 fields. Same layout as the service-tax entries:
    ''' six periods when monthly, otherwise AprOct and JulJan only. A failure returns the partial
    ''' list after a message.
    ''' </summary>
    Private Function V4_getEduCessPayments() As V4.T_GENERAL_DATA_TWO()
        ' Built the same way as the service-tax list. The order of the Add calls is the order of
        ' periods in the output, and the list sits outside the Try so the Catch can return it.
        Dim mr As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim itm As V4.T_GENERAL_DATA_TWO = Nothing
            ' Reads m_ReturnUnitPeriod directly rather than taking it as a parameter. The entry
            ' count matches the other payment lists only while that field keeps one value across
            ' the calls made by V4_getCenvatCreditUtilized.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    ' Fields map First through Sixth onto AprOct, MayNov, JunDec, JulJan, AugFeb
                    ' and SepMar, the same order as the service-tax entries.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Rounded to a whole number by "F0", e.g. 1234.4 becomes "1234".
                    .Value = I3_3_2_First.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' A negative amount keeps its sign under "F0", e.g. -7.2 becomes "-7". The
                    ' output has no decimal separator or grouping, so only the culture's negative
                    ' sign can vary.
                    .Value = I3_3_2_Second.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Third.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fourth.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fifth.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Sixth.ToString("F0")
                End With
                mr.Add(itm)
            Else
                ' Non-monthly returns read only I3_3_2_First and I3_3_2_Second and send them to
                ' AprOct and JulJan. The other four education cess fields are not used.
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_First.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    ' As in the service-tax list, JulJan here comes from the Second field, not
                    ' from the Fourth field used in the monthly branch.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Second.ToString("F0")
                End With
                mr.Add(itm)
            End If
            ' Returns six or two elements on success, depending on which branch ran.
            Return mr.ToArray
        Catch ex As Exception
            ' Same modal message as the other payment methods, identified by this method's name.
            ' The partial list is returned once the user closes it.
            MessageBox.Show("getEduCessPayments " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return mr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' SHEC payments, fed from the I3_3_3 fields. Same six-or-two entry layout and the same partial
    ''' return on failure as the other payment types.
    ''' </summary>
    Private Function V4_getSHECPayments() As V4.T_GENERAL_DATA_TWO()
        ' Same pattern as the other payment lists: the list is declared outside the Try, so the
        ' Catch at the end can still return what was added.
        Dim mr As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim itm As V4.T_GENERAL_DATA_TWO = Nothing
            ' Branches on the same m_ReturnUnitPeriod field as the other payment methods, so a
            ' monthly return gets six SHEC entries and any other value gets two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    ' I3_3_3_First to I3_3_3_Sixth map in order onto AprOct, MayNov, JunDec,
                    ' JulJan, AugFeb and SepMar.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Rounded to a whole number by "F0", e.g. 1234.4 becomes "1234".
                    .Value = I3_3_3_First.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Second.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Third.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fourth.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fifth.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Sixth.ToString("F0")
                End With
                mr.Add(itm)
            Else
                ' Only I3_3_3_First and I3_3_3_Second are read here. They go to AprOct and JulJan,
                ' and the remaining SHEC fields are left out.
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_First.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Second.ToString("F0")
                End With
                mr.Add(itm)
            End If
            ' The array length follows the branch: six for monthly, two for anything else.
            Return mr.ToArray
        Catch ex As Exception
            ' If a throw happens, the SHEC entries added before it are returned after the user
            ' closes this message.
            MessageBox.Show("getSHECPayments " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return mr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Excise payments, fed from the I3_3_4 fields. Same six-or-two entry layout and the same
    ''' partial return on failure as the other payment types.
    ''' </summary>
    Private Function V4_getExcisePayments() As V4.T_GENERAL_DATA_TWO()
        ' Declared before the Try so the excise entries already added survive into the Catch
        ' return.
        Dim mr As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim itm As V4.T_GENERAL_DATA_TWO = Nothing
            ' The same period test as the other payment lists keeps the excise entry count in step
            ' with them.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    ' Monthly mapping: First to AprOct, Second to MayNov, Third to JunDec, Fourth
                    ' to JulJan, Fifth to AugFeb, Sixth to SepMar.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Rounded to a whole number by "F0", e.g. 1234.4 becomes "1234".
                    .Value = I3_3_4_First.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Second.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Third.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Fourth.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Fifth.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Sixth.ToString("F0")
                End With
                mr.Add(itm)
            Else
                ' Non-monthly returns use only I3_3_4_First for AprOct and I3_3_4_Second for
                ' JulJan. Third to Sixth are not read.
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_First.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Second.ToString("F0")
                End With
                mr.Add(itm)
            End If
            ' On success the excise array has six elements for monthly returns and two otherwise.
            Return mr.ToArray
        Catch ex As Exception
            ' The message names this method. The partial excise list is returned after the user
            ' closes the box.
            MessageBox.Show("getExcisePayments " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return mr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Clearances of input and capital goods, fed from the I3_3_5 fields. Same six-or-two entry
    ''' layout and the same partial return on failure as the other payment types.
    ''' </summary>
    Private Function V4_getClearanceOfInputGoodsCapGoods() As V4.T_GENERAL_DATA_TWO()
        ' Declared outside the Try so the Catch can return whatever clearance entries were added
        ' before a failure.
        Dim mr As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim itm As V4.T_GENERAL_DATA_TWO = Nothing
            ' Uses the same monthly test as the other payment lists, so clearance entries line up
            ' period for period with them.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    ' I3_3_5_First to I3_3_5_Sixth fill AprOct, MayNov, JunDec, JulJan, AugFeb and
                    ' SepMar in that order.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Rounded to a whole number by "F0", e.g. 1234.4 becomes "1234".
                    .Value = I3_3_5_First.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_Second.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_Third.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_Fourth.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_Fifth.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_Sixth.ToString("F0")
                End With
                mr.Add(itm)
            Else
                ' Only I3_3_5_First and I3_3_5_Second are used outside the monthly branch. They
                ' become the AprOct and JulJan entries.
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_First.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_Second.ToString("F0")
                End With
                mr.Add(itm)
            End If
            ' Six or two clearance entries on success, matching the branch taken.
            Return mr.ToArray
        Catch ex As Exception
            MessageBox.Show("getClearanceOfInputGoodsCapGoods " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returns the entries added before the exception, possibly none, once the message is
            ' dismissed.
            Return mr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Inter-unit transfers, fed from the I3_3_6 fields. Same six-or-two entry layout and the same
    ''' partial return on failure as the other payment types.
    ''' </summary>
    Private Function V4_getUtilizedLtuInterUnitTransfer() As V4.T_GENERAL_DATA_TWO()
        ' Same declare-outside-Try pattern, so the inter-unit entries built before a failure can
        ' still be returned.
        Dim mr As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim itm As V4.T_GENERAL_DATA_TWO = Nothing
            ' The same m_ReturnUnitPeriod test keeps this list in step with the payment and
            ' clearance lists built before it.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    ' Monthly mapping: I3_3_6_First to AprOct through I3_3_6_Sixth to SepMar, in
                    ' the order AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Rounded to a whole number by "F0", e.g. 1234.4 becomes "1234".
                    .Value = I3_3_6_First.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_Second.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_Third.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_Fourth.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_Fifth.ToString("F0")
                End With
                mr.Add(itm)
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_Sixth.ToString("F0")
                End With
                mr.Add(itm)
            Else
                ' Non-monthly returns read only I3_3_6_First and I3_3_6_Second. The other four
                ' inter-unit fields are not written to the output.
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_First.ToString("F0")
                End With
                mr.Add(itm)
                ' JulJan takes I3_3_6_Second here, while the monthly branch takes it from
                ' I3_3_6_Fourth.
                itm = New V4.T_GENERAL_DATA_TWO()
                With itm
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_Second.ToString("F0")
                End With
                mr.Add(itm)
            End If
            ' Returns six inter-unit entries for monthly returns and two otherwise.
            Return mr.ToArray
        Catch ex As Exception
            ' The message is identified by this method's name. The partial inter-unit list is
            ' returned after it is dismissed, and V4_getCenvatCreditUtilized goes on with its next
            ' assignment.
            MessageBox.Show("getUtilizedLtuInterUnitTransfer " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return mr.ToArray
        End Try
    End Function

#End Region
End Class
