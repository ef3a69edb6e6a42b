' Converts this class's Part B2 figures into arrays of V6 element objects. It builds one rate-wise
' breakup row per SpecificList entry, plus two period series read from the B2_17_* and B2_18_*
' members. All three methods branch on m_ReturnUnitPeriod in the same way: Monthly gives seven
' entries (six periods and a Total), and any other value gives three (AprOct, JulJan and Total).
' That field must hold its final value before any of them is called. Every amount is written as a
' whole-number string through ToString("F0"). On an exception each method shows a message box
' instead of rethrowing, and returns what it had built so far.
Imports System.ComponentModel

Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Builds one STSPECRATEWISEBREAKUP per clsSpecific, in SpecificList order, copying five rate
    ''' strings and the period columns. An empty list yields a single zero-filled row instead, so a
    ''' call that finishes normally never returns an empty array. If SpecificList is Nothing, the
    ''' For Each throws, the catch runs and an empty array is returned.
    ''' </summary>
    Friend Function V6_getSpecificBreakUp() As V6.STSPECRATEWISEBREAKUP()
        Dim lstSTSPECRATEWISEBREAKUP As New List(Of V6.STSPECRATEWISEBREAKUP)
        Try
            Dim objSTSPECRATEWISEBREAKUP As V6.STSPECRATEWISEBREAKUP = Nothing
            ' One scratch list serves every row's VALUE entries. This only works because each row
            ' takes a ToArray copy before the list is cleared for the next row.
            Dim lstVALUEs As New List(Of V6.T_GENERAL_DATA_ONE)

            For Each objclsSpecific As clsSpecific In SpecificList
                objSTSPECRATEWISEBREAKUP = New V6.STSPECRATEWISEBREAKUP
                With objSTSPECRATEWISEBREAKUP

                    ' Val reads only the leading numeric part of the string. A rate typed as
                    ' "12.36" is copied as typed, while "0", "0.00", an empty string or text with
                    ' no leading number all leave Rate empty instead of writing a zero.
                    If Val(objclsSpecific.SpcTaxRateString) = 0 Then
                        .Rate = String.Empty
                    Else
                        .Rate = objclsSpecific.SpcTaxRateString
                    End If
                    ' The four cess fields follow the same rule as Rate. The kept value is the
                    ' original string, not the parsed number, so "2.0 %" gives Val 2, passes the
                    ' check and is written as "2.0 %".
                    If Val(objclsSpecific.SpcEduCessRateString) = 0 Then
                        .EduCess = String.Empty
                    Else
                        .EduCess = objclsSpecific.SpcEduCessRateString
                    End If
                    If Val(objclsSpecific.SpcCHECessRateString) = 0 Then
                        .SecEduCess = String.Empty
                    Else
                        .SecEduCess = objclsSpecific.SpcCHECessRateString
                    End If
                    If Val(objclsSpecific.SpcSBCessRateString) = 0 Then
                        .SbcCess = String.Empty
                    Else
                        .SbcCess = objclsSpecific.SpcSBCessRateString
                    End If
                    If Val(objclsSpecific.SpcKrishiKalyanCessRateString) = 0 Then
                        .KkCess = String.Empty
                    Else
                        .KkCess = objclsSpecific.SpcKrishiKalyanCessRateString
                    End If
                    '.VALUE added below
                    lstVALUEs.Clear()
                    ' Only Monthly selects the six-period layout; every other value of
                    ' m_ReturnUnitPeriod takes the Else branch with its two periods plus Total.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim objVALUE17 As New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            ' Entries are added in a fixed order (AprOct, MayNov, JunDec, JulJan,
                            ' AugFeb, SepMar, then Total), and ColumnFirst to ColumnSixth map onto
                            ' them in that order. F0 rounds away the decimals, so a column value
                            ' of 1234.56 is written as "1235".
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = objclsSpecific.ColumnFirst.ToString("F0")
                        End With
                        lstVALUEs.Add(objVALUE17)
                        ' Each entry needs a new object. Reusing the previous one would make
                        ' several list slots point at one instance, all showing the last value
                        ' set.
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = objclsSpecific.ColumnSecond.ToString("F0")
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = objclsSpecific.ColumnThird.ToString("F0")
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = objclsSpecific.ColumnFourth.ToString("F0")
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = objclsSpecific.ColumnFifth.ToString("F0")
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = objclsSpecific.ColumnSixth.ToString("F0")
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            ' The Total entry is the only one identified by Description instead of
                            ' Duration. Its two Specified flags are the reverse of the period
                            ' entries, so it carries a Description and no Duration.
                            .DurationSpecified = False
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            ' ColumnTotal is written as held by the clsSpecific; it is not summed
                            ' from the six columns here.
                            .Value = objclsSpecific.ColumnTotal.ToString("F0")
                        End With
                        lstVALUEs.Add(objVALUE17)
                    Else
                        ' In this layout ColumnSecond lands on JulJan, whereas the monthly layout
                        ' puts it on MayNov. The meaning of each column therefore depends on
                        ' m_ReturnUnitPeriod, and ColumnThird to ColumnSixth are not read at all.
                        Dim objVALUE17 As New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = objclsSpecific.ColumnFirst.ToString("F0")
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = objclsSpecific.ColumnSecond.ToString("F0")
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .DurationSpecified = False
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = objclsSpecific.ColumnTotal.ToString("F0")
                        End With
                        lstVALUEs.Add(objVALUE17)
                    End If
                    ' ToArray copies the current entries into a new array. That is what lets
                    ' lstVALUEs be cleared and refilled for the next clsSpecific without altering
                    ' this row.
                    .VALUE = lstVALUEs.ToArray
                End With
                ' The row is added only after all its fields are filled. If anything above throws
                ' for this clsSpecific, its partly built row is left out of the result.
                lstSTSPECRATEWISEBREAKUP.Add(objSTSPECRATEWISEBREAKUP)
            Next

            ' With no clsSpecific rows, one placeholder row is still produced: all five rate
            ' fields empty and every period value "0".
            If lstSTSPECRATEWISEBREAKUP.Count = 0 Then
                objSTSPECRATEWISEBREAKUP = New V6.STSPECRATEWISEBREAKUP
                With objSTSPECRATEWISEBREAKUP
                    .EduCess = ""
                    .SecEduCess = ""
                    .Rate = ""
                    .SbcCess = ""
                    .KkCess = ""

                    '.VALUE added below
                    lstVALUEs.Clear()
                    ' The placeholder uses the same Monthly check, so it has seven entries for
                    ' monthly returns and three otherwise, matching the layout of real rows and of
                    ' the other two methods.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Dim objVALUE17 As New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            ' The literal "0" is the same text that F0 produces for a zero amount,
                            ' so placeholder values look like formatted ones.
                            .Value = "0"
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .DurationSpecified = False
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = "0"
                        End With
                        lstVALUEs.Add(objVALUE17)
                    Else
                        Dim objVALUE17 As New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                            .DurationSpecified = True
                            .DescriptionSpecified = False
                            .Value = "0"
                        End With
                        lstVALUEs.Add(objVALUE17)
                        objVALUE17 = New V6.T_GENERAL_DATA_ONE
                        With objVALUE17
                            .DurationSpecified = False
                            .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                            .DescriptionSpecified = True
                            .Value = "0"
                        End With
                        lstVALUEs.Add(objVALUE17)
                    End If
                    .VALUE = lstVALUEs.ToArray

                End With
                lstSTSPECRATEWISEBREAKUP.Add(objSTSPECRATEWISEBREAKUP)
            End If
            ' Assigning to the function name sets the return value. The array is a copy of the
            ' list, so nothing done to the list later can change it.
            V6_getSpecificBreakUp = lstSTSPECRATEWISEBREAKUP.ToArray()

        Catch ex As Exception
            ' With a debugger attached, the dialog shows the method name, exception message and
            ' stack trace on separate lines under an error icon. Otherwise it shows only the
            ' method name and message. The dialog's result is not read, and the exception is not
            ' rethrown.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSpecificBreakUp ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSpecificBreakUp " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The caller receives the rows completed before the failure, possibly none. Because
            ' the placeholder row is only added after the loop, a failure can return an empty
            ' array even though a normal call cannot.
            V6_getSpecificBreakUp = lstSTSPECRATEWISEBREAKUP.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds the tax-payable series from the B2_17_* members. It reads nothing from SpecificList,
    ''' so it can be called independently of V6_getSpecificBreakUp, but it must see the same
    ''' m_ReturnUnitPeriod.
    ''' </summary>
    Friend Function V6_getTaxPayables() As V6.T_GENERAL_DATA_THREE()
        Dim lstTaxPayable As New List(Of V6.T_GENERAL_DATA_THREE)
        Try
            Dim ObjTaxPayable As V6.T_GENERAL_DATA_THREE = Nothing
            ' Monthly yields seven entries; any other period yields three.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                '<ST3_PAYMENT_DATA__ELEMENT>
                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B2_17_First to B2_17_Sixth fill AprOct to SepMar in that order, each rounded
                    ' to a whole number by F0; for example, 2500.75 becomes "2501".
                    .Value = B2_17_First.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)
                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Second.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)
                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Third.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)
                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Fourth.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)
                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Fifth.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)
                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Sixth.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)
                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    ' As in the breakup rows, Total is flagged by Description with no Duration,
                    ' and B2_17_Total is written as held, not summed from the periods.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_17_Total.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)
                '</ST3_PAYMENT_DATA__ELEMENT>
            Else
                '<ST3_PAYMENT_DATA__ELEMENT>
                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    ' Only B2_17_First, B2_17_Second and B2_17_Total are read in this branch.
                    ' B2_17_Second is placed under JulJan, and the third to sixth members are
                    ' ignored.
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_First.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)
                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Second.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)
                ObjTaxPayable = New V6.T_GENERAL_DATA_THREE
                With ObjTaxPayable
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_17_Total.ToString("F0")
                End With
                lstTaxPayable.Add(ObjTaxPayable)
                '</ST3_PAYMENT_DATA__ELEMENT>
            End If
            ' The list is copied to a new array for the caller; the order of entries is the order
            ' they were added above.
            V6_getTaxPayables = lstTaxPayable.ToArray()
        Catch ex As Exception
            ' Errors are reported the same way as in V6_getSpecificBreakUp, and the exception is
            ' swallowed here too.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTaxPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTaxPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever entries were added before the failure. A caller may therefore get a
            ' partial series, for example only AprOct and MayNov, with no Total entry.
            V6_getTaxPayables = lstTaxPayable.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Mirrors V6_getTaxPayables but reads the B2_18_* members and produces T_GENERAL_DATA_FIVE
    ''' entries. Any change to the period layout has to be made in both methods, and in
    ''' V6_getSpecificBreakUp, to keep them aligned.
    ''' </summary>
    Friend Function V6_getRnDCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim lstRnDCessPayable As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim ObjRnDCessPayable As V6.T_GENERAL_DATA_FIVE = Nothing
            ' The same Monthly test as the other two methods decides between seven entries and
            ' three.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                '<ST3_PAYMENT_DATA__ELEMENT>
                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B2_18_First to B2_18_Sixth fill AprOct to SepMar in order, each rounded by
                    ' F0 to a whole-number string.
                    .Value = B2_18_First.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)
                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Second.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)
                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Third.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)
                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Fourth.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)
                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Fifth.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)
                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Sixth.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)
                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    ' The Total entry carries a Description and no Duration; B2_18_Total is
                    ' written as held, not recomputed.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_18_Total.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)
                '</ST3_PAYMENT_DATA__ELEMENT>
            Else
                '<ST3_PAYMENT_DATA__ELEMENT>
                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    ' Only B2_18_First, B2_18_Second and B2_18_Total are read here, with
                    ' B2_18_Second placed under JulJan.
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_First.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)
                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Second.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)
                ObjRnDCessPayable = New V6.T_GENERAL_DATA_FIVE
                With ObjRnDCessPayable
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_18_Total.ToString("F0")
                End With
                lstRnDCessPayable.Add(ObjRnDCessPayable)
                '</ST3_PAYMENT_DATA__ELEMENT>
            End If
            ' Normal path: the copied array has seven or three entries according to
            ' m_ReturnUnitPeriod.
            V6_getRnDCessPayables = lstRnDCessPayable.ToArray()
        Catch ex As Exception
            ' Errors are shown in a dialog, detailed when a debugger is attached and brief
            ' otherwise; nothing is rethrown.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getRnDCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getRnDCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the other methods, a failure returns only the entries completed before it,
            ' which can be an empty array.
            V6_getRnDCessPayables = lstRnDCessPayable.ToArray()
        End Try

    End Function

End Class
