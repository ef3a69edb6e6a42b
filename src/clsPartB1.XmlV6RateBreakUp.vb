Imports System.ComponentModel

Partial Public Class clsPartB1
    Implements INotifyPropertyChanged


#Region "Specific Rate Break Up"


    ''' <summary>
    ''' Builds one breakup row per SpecificList entry, in list order. Each row holds six period
    ''' values plus a total for monthly returns, and two plus a total otherwise. Errors are shown in
    ''' a message box rather than thrown to the caller.
    ''' </summary>
    Friend Function V6_getSpecificBreakUp() As V6.STSPECRATEWISEBREAKUP()
        ' Rows are collected here and turned into an array at the end. The list is declared before
        ' Try so the Catch block can still return whatever rows were finished when an exception
        ' occurred.
        Dim specBU As New List(Of V6.STSPECRATEWISEBREAKUP)
        ' Any exception raised below is caught here, including one from reading a list entry. The
        ' caller therefore gets an array in every case and never sees the exception.
        Try
            ' One variable serves every row, but each use begins with New, so every element of the
            ' result is a separate object. Reusing one instance without New would make every array
            ' slot point to the same row, holding the last entry's values.
            Dim specRate As V6.STSPECRATEWISEBREAKUP = Nothing
            ' Declared outside the loop so the fallback row further down can use the same list.
            Dim value As List(Of V6.T_GENERAL_DATA_ONE) = New List(Of V6.T_GENERAL_DATA_ONE)

            ' Entries are visited in list order, and each one yields exactly one row. If
            ' SpecificList is Nothing, For Each throws a NullReferenceException, which lands in
            ' the Catch and gives an empty array.
            For Each relatedSpc In SpecificList
                specRate = New V6.STSPECRATEWISEBREAKUP
                With specRate
                    ' Val reads the leading number and gives 0 for empty or non-numeric text, so
                    ' "0", "0.00", "" and "abc" all leave the rate blank. A nonzero rate such as
                    ' "12.36" is passed through as typed, not reformatted. The four cess rates
                    ' below follow the same rule.
                    If Val(relatedSpc.SpcTaxRateString) = 0 Then
                        .Rate = String.Empty
                    Else
                        ' Val reads only the leading number, so text such as "12abc" gives 12,
                        ' counts as nonzero, and is copied out unchanged as "12abc". A negative
                        ' rate such as "-5" is also nonzero and passes through as typed.
                        .Rate = relatedSpc.SpcTaxRateString
                    End If
                    If Val(relatedSpc.SpcEduCessRateString) = 0 Then
                        .EduCess = String.Empty
                    Else
                        .EduCess = relatedSpc.SpcEduCessRateString
                    End If
                    If Val(relatedSpc.SpcCHECessRateString) = 0 Then
                        .SecEduCess = String.Empty
                    Else
                        .SecEduCess = relatedSpc.SpcCHECessRateString
                    End If
                    If Val(relatedSpc.SpcSBCessRateString) = 0 Then
                        .SbcCess = String.Empty
                    Else
                        .SbcCess = relatedSpc.SpcSBCessRateString
                    End If
                    If Val(relatedSpc.SpcKrishiKalyanCessRateString) = 0 Then
                        .KkCess = String.Empty
                    Else
                        .KkCess = relatedSpc.SpcKrishiKalyanCessRateString
                    End If
                    ' The same list is reused for every rate row, so it must be cleared first.
                    ' ToArray below copies the current items into a new array, so clearing here
                    ' does not empty the array already given to the previous row.
                    value.Clear()
                    ' Only the Monthly value selects the six-period layout. Every other value of
                    ' m_ReturnUnitPeriod falls through to the two-period branch.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        ' F0 rounds to a whole number with no group separators, e.g. 1234.6
                        ' becomes "1235" and 1234.4 becomes "1234".
                        Dim aprilString As New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = relatedSpc.ColumnFirst.ToString("F0")}
                        ' The array keeps the order of these Add calls, so the six periods come
                        ' out in this sequence with the total last. Reordering the blocks reorders
                        ' the output.
                        value.Add(aprilString)
                        Dim mayString As New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = relatedSpc.ColumnSecond.ToString("F0")}
                        ' ColumnSecond is tagged MayNov here, while the non-monthly branch sends
                        ' the same field out under JulJan.
                        value.Add(mayString)
                        Dim juneString As New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = relatedSpc.ColumnThird.ToString("F0")}
                        value.Add(juneString)
                        Dim julyString As New V6.T_GENERAL_DATA_ONE With {
                        .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                            .Value = relatedSpc.ColumnFourth.ToString("F0")}
                        ' In this layout the JulJan entry carries ColumnFourth, but in the other
                        ' branch it carries ColumnSecond. The tag alone therefore does not
                        ' identify the source column.
                        value.Add(julyString)
                        Dim augustString As New V6.T_GENERAL_DATA_ONE With {
                       .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb,
                       .DurationSpecified = True,
                       .DescriptionSpecified = False,
                            .Value = relatedSpc.ColumnFifth.ToString("F0")}
                        value.Add(augustString)
                        Dim septemberString As New V6.T_GENERAL_DATA_ONE With {
                      .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                            .Value = relatedSpc.ColumnSixth.ToString("F0")}
                        value.Add(septemberString)
                        ' The total row carries Description instead of Duration, and the Specified
                        ' flags say which one applies. Its value is ColumnTotal as stored, not a
                        ' sum of the six values above, and each figure is rounded on its own. For
                        ' example, 0.6 and 0.6 give "1" and "1", but a total of 1.2 gives "1".
                        Dim totalString As New V6.T_GENERAL_DATA_ONE With {
                        .DurationSpecified = False,
                        .Description = V6.T_GENERAL_DATA_ONEDescription.Total,
                        .DescriptionSpecified = True,
                            .Value = relatedSpc.ColumnTotal.ToString("F0")}
                        ' A monthly row ends here with seven entries: six periods, then the total.
                        value.Add(totalString)
                    Else
                        Dim AprilToSeptemberString As New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = relatedSpc.ColumnFirst.ToString("F0")}
                        ' A non-monthly row has three entries: AprOct, then JulJan, then the
                        ' total.
                        value.Add(AprilToSeptemberString)
                        ' Non-monthly returns reuse the monthly duration tags: column one goes out
                        ' as AprOct and column two as JulJan, the same tag the fourth monthly
                        ' column carries.
                        Dim octoberToMarchString As New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = relatedSpc.ColumnSecond.ToString("F0")}
                        value.Add(octoberToMarchString)
                        Dim totalString As New V6.T_GENERAL_DATA_ONE With {
                        .DurationSpecified = False,
                        .Description = V6.T_GENERAL_DATA_ONEDescription.Total,
                        .DescriptionSpecified = True,
                            .Value = relatedSpc.ColumnTotal.ToString("F0")}
                        ' ColumnThird through ColumnSixth are not read in this branch, so any
                        ' amounts left in them are dropped from the output.
                        value.Add(totalString)
                    End If
                    ' VB names are not case-sensitive, so .VALUE sets the row's Value member.
                    ' ToArray gives the row its own array, fixed at this moment, before the list
                    ' is cleared for the next entry.
                    .VALUE = value.ToArray
                End With
                ' The row is appended only after its rates and period values are all set, so a
                ' half-built row cannot appear in the result.
                specBU.Add(specRate)
            Next
            ' With no rate rows, the section still gets one row with blank rates and "0" in every
            ' period and the total. It is laid out the same way as a real row for the current
            ' period type.
            If specBU.Count = 0 Then
                specRate = New V6.STSPECRATEWISEBREAKUP
                With specRate
                    ' Blank strings here match the String.Empty the loop writes for a zero rate.
                    ' The fallback's rate fields therefore look the same as those of an entry
                    ' whose rates are all zero.
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                    .SbcCess = ""
                    .KkCess = ""
                    value.Clear()
                    ' The fallback tests m_ReturnUnitPeriod the same way as the loop. It gives
                    ' seven entries when Monthly and three otherwise, matching the length of a
                    ' real row.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim aprilString As New V6.T_GENERAL_DATA_ONE With {
                         .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct,
                         .DurationSpecified = True,
                         .DescriptionSpecified = False,
                         .Value = "0"}
                        ' The literal "0" is what F0 produces for a zero amount, so the
                        ' placeholder reads like a real row whose columns are all zero.
                        value.Add(aprilString)
                        Dim mayString As New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = "0"}
                        value.Add(mayString)
                        Dim juneString As New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = "0"}
                        value.Add(juneString)
                        Dim julyString As New V6.T_GENERAL_DATA_ONE With {
                        .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan,
                        .DurationSpecified = True,
                        .DescriptionSpecified = False,
                            .Value = "0"}
                        value.Add(julyString)
                        Dim augustString As New V6.T_GENERAL_DATA_ONE With {
                       .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb,
                       .DurationSpecified = True,
                       .DescriptionSpecified = False,
                            .Value = "0"}
                        value.Add(augustString)
                        Dim septemberString As New V6.T_GENERAL_DATA_ONE With {
                      .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar,
                      .DurationSpecified = True,
                      .DescriptionSpecified = False,
                            .Value = "0"}
                        value.Add(septemberString)
                        Dim totalString As New V6.T_GENERAL_DATA_ONE With {
                        .DurationSpecified = False,
                        .Description = V6.T_GENERAL_DATA_ONEDescription.Total,
                        .DescriptionSpecified = True,
                            .Value = "0"}
                        value.Add(totalString)
                    Else
                        Dim AprilToSeptemberString As New V6.T_GENERAL_DATA_ONE With {
                        .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct,
                         .DurationSpecified = True,
                         .DescriptionSpecified = False,
                        .Value = "0"}
                        ' As in the loop, the first half-year value is tagged AprOct.
                        value.Add(AprilToSeptemberString)
                        Dim octoberToMarchString As New V6.T_GENERAL_DATA_ONE With {
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = "0"}
                        ' As in the loop, the second half-year value is tagged JulJan rather than
                        ' a tag of its own.
                        value.Add(octoberToMarchString)
                        Dim totalString As New V6.T_GENERAL_DATA_ONE With {
                        .DurationSpecified = False,
                        .Description = V6.T_GENERAL_DATA_ONEDescription.Total,
                        .DescriptionSpecified = True,
                            .Value = "0"}
                        value.Add(totalString)
                    End If
                    .VALUE = value.ToArray
                End With
                ' When this branch runs, this is the only row in the result.
                specBU.Add(specRate)
            End If

            ' On this path the array holds at least one row, because the fallback runs whenever
            ' the loop added none.
            Return specBU.ToArray
        Catch ex As Exception
            ' With a debugger attached the message adds the stack trace. The button pressed is not
            ' read, so both branches go on to the same return.
            If Debugger.IsAttached Then
                ' The arguments fill the format as {0} a line break, {1} the label, {2} the
                ' message and {3} the trace. A failure shows the label, then "Err:" with the
                ' message on the next line, then "Stack:" with the trace on the line after. The
                ' label ends in a space, so the first line reads "V6.getSpecificBreakUp :".
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSpecificBreakUp ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                ' Without a debugger only the label and message are shown. The box has an OK
                ' button and an information icon, instead of OK/Cancel with a hand icon.
                MessageBox.Show("V6.getSpecificBreakUp " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns only the rows finished before the failure. The row being built is not added
            ' and the all-zero fallback above is skipped, so this path can return an empty array,
            ' which the normal path never does.
            Return specBU.ToArray
        End Try

    End Function
#End Region

    ''' <summary>
    ''' Builds the tax payable section from the B1_17 fields, in the same fixed order and layout as
    ''' the specific-rate breakup.
    ''' </summary>
    Friend Function V6_getTaxPayables() As V6.T_GENERAL_DATA_THREE()
        ' Declared outside Try so the Catch can return the entries already added.
        Dim lstTaxPayable As New List(Of V6.T_GENERAL_DATA_THREE)
        ' As in the breakup builder, any exception is caught below and the caller gets an array
        ' rather than an exception.
        Try
            ' Each entry is given a fresh instance with New before it is filled. Without that,
            ' every list slot would refer to one object carrying the last values written.
            Dim ObjTaxPayable As V6.T_GENERAL_DATA_THREE = Nothing
            ' First through Sixth map in order to AprOct, MayNov, JunDec, JulJan, AugFeb and
            ' SepMar, followed by the total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 rounds away the fraction, so a B1_17_First of 2500.75 is written as
                    ' "2501" and 2500.25 as "2500".
                    .Value = B1_17_First.ToString("F0")
                End With
                ' Each entry is added right after it is filled, so an exception in a later block
                ' still leaves the earlier periods in the list.
                lstTaxPayable.Add(ObjTaxPayable)

                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_17_Second.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)

                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_17_Third.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)

                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_17_Fourth.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)

                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_17_Fifth.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)

                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_17_Sixth.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)

                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is B1_17_Total as stored, rounded on its own, not the sum of the
                    ' six rounded periods. The printed periods therefore need not add up exactly
                    ' to the printed total.
                    .Value = B1_17_Total.ToString("F0")
                End With
                ' Monthly output ends here with seven entries, total last.
                lstTaxPayable.Add(ObjTaxPayable)
            Else
                ' The two half-year values use the same AprOct and JulJan tags as the
                ' specific-rate breakup, so the sections line up period for period.
                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B1_17_First feeds the first entry in both layouts, always tagged AprOct.
                    .Value = B1_17_First.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)

                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B1_17_Second is tagged MayNov in the monthly branch but JulJan here.
                    ' B1_17_Third through B1_17_Sixth are not read in this branch.
                    .Value = B1_17_Second.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)


                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_17_Total.ToString("F0")
                End With
                ' Non-monthly output ends here with three entries, total last.
                lstTaxPayable.Add(ObjTaxPayable)

            End If

            ' Each call reads the B1_17 fields and m_ReturnUnitPeriod as they stand at that moment
            ' and builds a new array. Later changes to the fields do not alter an array already
            ' returned.
            Return lstTaxPayable.ToArray

        Catch ex As Exception
            ' The message box is modal, so execution waits here until it is closed. The partial
            ' list is returned afterwards whichever button was pressed.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getNetTaxableAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                MessageBox.Show("V6.getNetTaxableAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows added before the failure, so the array may be shorter than the
            ' layout. Nothing here fills in the missing periods.
            Return lstTaxPayable.ToArray
        End Try
    End Function


    ''' <summary>
    ''' Same layout and tags as the tax payable section, fed from the B1_18 fields instead of B1_17.
    ''' </summary>
    Friend Function V6_getRnDCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim lstRnDCessPayable As New List(Of V6.T_GENERAL_DATA_FIVE)
        ' Exceptions are handled below in the same way as the other two builders, returning an
        ' array instead of throwing.
        Try
            Dim ObjRnDCessPayable As V6.T_GENERAL_DATA_FIVE = Nothing
            ' Each builder reads m_ReturnUnitPeriod when it is called. This section has the same
            ' shape as the tax payable and breakup sections only if the period is not changed
            ' between those calls.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Same F0 rounding as the B1_17 section: 0.4 gives "0" and 0.6 gives "1".
                    .Value = B1_18_First.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)

                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Second.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)

                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Third.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)

                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Fourth.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)

                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Fifth.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)

                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Sixth.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)

                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' Like the other totals, B1_18_Total is taken as stored rather than summed
                    ' from the six periods above.
                    .Value = B1_18_Total.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)
            Else
                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B1_18_First is tagged AprOct in both layouts, like the first entry of the
                    ' other sections.
                    .Value = B1_18_First.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)

                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B1_18_Second is tagged JulJan in this layout, matching the second half-year
                    ' entries in the other two sections.
                    .Value = B1_18_Second.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)


                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_18_Total.ToString("F0")
                End With
                ' Three entries in this branch. B1_18_Third through B1_18_Sixth are not read.
                lstRnDCessPayable.Add(ObjRnDCessPayable)
            End If

            ' A new array is built on every call from the current B1_18 values.
            Return lstRnDCessPayable.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                ' Same message layout as the breakup builder, with this section's label in place
                ' of the breakup label.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getRnDCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                ' Only the label and the exception message are shown here, without the stack
                ' trace.
                MessageBox.Show("V6.getRnDCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the other builders, a failure yields only the rows built so far.
            Return lstRnDCessPayable.ToArray
        End Try
    End Function

End Class
