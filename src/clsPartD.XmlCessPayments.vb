Partial Public Class clsPartD
    Implements System.ComponentModel.INotifyPropertyChanged

    ' Builders for the rows that the other pieces do not cover: the V4 cash row, the V5 total and
    ' SB cess rows, and the V6 total, book adjustment, SB cess and KK cess rows. Each has the layout
    ' of the builder it follows: six period rows and a Total for Monthly, otherwise two and a Total.

    Public Function V4_getServiceTaxPaidInCash() As V4.T_GENERAL_DATA_ONE()
        ' Fills the V4 cash rows from the D1_ fields. It reads m_ReturnUnitPeriod once, appends
        ' one row per period in a fixed order with the Total row last, and copies the list to an
        ' array. The list is declared outside the Try so that the Catch can still return whatever
        ' rows were appended before a failure.
        Dim itemsList = New List(Of V4.T_GENERAL_DATA_ONE)
        Try
            Dim t As V4.T_GENERAL_DATA_ONE = Nothing

            ' Only the Monthly value takes this branch. Every other value of m_ReturnUnitPeriod
            ' falls through to the Else, so any further enum value added later would get the short
            ' layout without being asked for it.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' t is reassigned to a new instance for every row. The list therefore holds
                ' separate objects, and changing one row afterwards does not change the others.
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' Each period row sets Duration and marks it specified, and marks Description
                    ' as not specified. This pair of flags is what tells a period row from the
                    ' Total row, which reverses them.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The "F0" format writes a fixed-point number with no decimals and no group
                    ' separators. A D1_First of 1234.56 goes out as "1235" and 1234.4 as "1234",
                    ' so fractions never reach the output.
                    .Value = D1_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' In the monthly layout D1_Second is tagged MayNov. The Else branch tags the
                    ' same D1_Second as JulJan, so which period a field lands under depends on the
                    ' mode, not on the field.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D1_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D1_Third.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' JulJan is the fourth monthly row and carries D1_Fourth. The short layout
                    ' reuses JulJan for its second row.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D1_Fourth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D1_Fifth.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D1_Sixth.ToString("F0")
                End With
                itemsList.Add(t)

                ' The Total row reverses the flags: Duration is marked unspecified, and
                ' Description is set to Total and marked specified. Readers of the array can tell
                ' it apart only through these two flags.
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is copied from D1_Total, not added up from the rows above. With
                    ' periods of 100, 200 and 0 four times and a D1_Total of 250, the row still
                    ' says "250". It agrees with the period rows only if D1_Total already equals
                    ' their sum.
                    .Value = D1_Total.ToString("F0")
                End With
                itemsList.Add(t)
            Else
                t = New V4.T_GENERAL_DATA_ONE
                With t
                    ' Both layouts open with AprOct carrying D1_First, so the first row's tag and
                    ' source field do not depend on the mode.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D1_First.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D1_Second.ToString("F0")
                End With
                itemsList.Add(t)

                t = New V4.T_GENERAL_DATA_ONE
                With t
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D1_Total.ToString("F0")
                End With
                itemsList.Add(t)
            End If

            ' Assigning to the function name sets the result, and control then runs on to End
            ' Function. Here this has the same effect as a Return.
            V4_getServiceTaxPaidInCash = itemsList.ToArray
        Catch ex As Exception
            ' Any exception in the block ends up here and is shown in a modal box titled "eMsg".
            ' The method does not rethrow, so a caller sees a failure only as a shorter array.
            ' Unlike the V5 and V6 builders below, this handler never shows the stack trace.
            MessageBox.Show("getServiceTaxPaidInCash " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returns the rows appended before the exception, possibly none, as an array rather
            ' than Nothing. A row whose With block failed is not in it, because Add runs only
            ' after the block completes.
            V4_getServiceTaxPaidInCash = itemsList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Produces V5 T_GENERAL_DATA_THREE rows from the D8_ fields, in the same layout as the V4 cash
    ''' builder. V6_getTotalTaxPaids further down reads the same D8_ fields, so the V5 and V6
    ''' outputs carry identical figures for one return.
    ''' </summary>
    Public Function V5_getTotalTaxPaids() As V5.T_GENERAL_DATA_THREE()
        ' Created before the Try so that the Catch can turn the rows built so far into the result.
        Dim lstDatas As New List(Of V5.T_GENERAL_DATA_THREE)

        ' vData is set on the success path after the If and on the failure path in the Catch. The
        ' single Return at the end therefore always has an assigned array to hand back.
        Dim vData() As V5.T_GENERAL_DATA_THREE
        Try

            Dim objData As V5.T_GENERAL_DATA_THREE = Nothing

            ' The parentheses do not change the test. Monthly gives the long list and every other
            ' period value gives the short one.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' D8_First is formatted like the cash rows. A value of 5000.75 would be
                    ' written as "5001", with the fraction rounded rather than cut off.
                    .Value = D8_First.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    ' Monthly order is AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar. Each enum
                    ' member is tied to one D8_ field by position: First through Sixth.
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D8_Second.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D8_Third.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D8_Fourth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D8_Fifth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D8_Sixth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .DurationSpecified = False
                    ' The Total row uses the T_GENERAL_DATA_THREE Description enum, not the one
                    ' belonging to T_GENERAL_DATA_ONE. The two row types have matching members but
                    ' separate enum types.
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' D8_Total is written as stored and is not checked against the six rows. With
                    ' 10, 20, 30, 0, 0, 0 and a D8_Total of 60, all seven rows agree; any other
                    ' stored total is written unchanged.
                    .Value = D8_Total.ToString("F0")
                End With
                lstDatas.Add(objData)

            Else

                ' The short layout again sends D8_First to AprOct and D8_Second to JulJan.
                ' D8_Third to D8_Sixth do not appear in it.
                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D8_First.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D8_Second.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D8_Total.ToString("F0")
                End With
                lstDatas.Add(objData)

            End If
            ' The copy to an array happens only after every row has been appended, so on success
            ' the array holds the full layout in insertion order.
            vData = lstDatas.ToArray

        Catch ex As Exception
            ' With a debugger attached, the dialog shows the stack trace and offers OK and Cancel.
            ' The button pressed is not read, so Cancel behaves like OK and the method goes on to
            ' return.
            If (Debugger.IsAttached) Then
                ' {0} is Environment.NewLine, so the text reads "V5.getTotalTaxPaids : " on one
                ' line, "Err: " plus the message on the next, and "Stack: " plus the trace on a
                ' third. The doubled space before the colon comes from the trailing space in the
                ' label.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTotalTaxPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the label and the exception message are shown, with a
                ' single OK button and an information icon.
                MessageBox.Show("V5.getTotalTaxPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the V4 builder, the result on failure is the partial list, which may be empty
            ' but is not Nothing.
            vData = lstDatas.ToArray
        End Try
        Return vData

    End Function

    ''' <summary>
    ''' Builds V5 rows from the DA1_ fields. V6_getSBCessPaidInCash reads the same DA1_ fields into
    ''' V6 types, so a change to how these fields are filled affects both schema versions. This
    ''' method returns directly from inside the Try and from the Catch, rather than through a shared
    ''' variable.
    ''' </summary>
    Public Function V5_getSBCessPaidInCash() As V5.T_GENERAL_DATA_ONE()
        Dim arrReturn As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim obj As V5.T_GENERAL_DATA_ONE = Nothing

            ' Chooses the seven-row or three-row list. Only the exact Monthly value produces
            ' MayNov, JunDec, AugFeb and SepMar rows.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The Me. prefix only names the field on this instance. A DA1_First of 0 is
                    ' still written, as "0", so zero periods appear as rows rather than being left
                    ' out.
                    .Value = Me.DA1_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The second monthly row takes DA1_Second under MayNov. In the short layout
                    ' below, the same field goes under JulJan.
                    .Value = Me.DA1_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA1_Third.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA1_Fourth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA1_Fifth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA1_Sixth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    ' Marking Description as specified and Duration as not specified is what turns
                    ' this row into the Total row. Swapping the flags would make it look like an
                    ' untagged period row.
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' DA1_Total is written as stored. If it is 900 while the six period fields add
                    ' up to 850, the output shows 900 beside rows summing to 850.
                    .Value = Me.DA1_Total.ToString("F0")
                End With
                arrReturn.Add(obj)

            Else
                ' In the short layout only DA1_First and DA1_Second are read, so values left in
                ' DA1_Third to DA1_Sixth from a monthly entry do not reach this output.
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA1_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA1_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.DA1_Total.ToString("F0")
                End With
                arrReturn.Add(obj)
            End If

            ' Reached only when every row has been added; the array keeps the insertion order,
            ' with the Total row last.
            Return arrReturn.ToArray
        Catch ex As Exception
            ' The debugger-attached branch adds the stack trace and an error icon. Its OK/Cancel
            ' result is discarded.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSBCessPaidInCash ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSBCessPaidInCash " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returning inside the Catch hands back whatever rows were added before the exception.
            ' For example, if reading DA1_Third failed in monthly mode, the caller would get just
            ' the AprOct and MayNov rows and no Total.
            Return arrReturn.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds V5 rows from the DA2_ fields in the same layout as the other builders.
    ''' V6_getSBCessTaxRule61As reads the same DA2_ fields, so both versions report the same
    ''' figures.
    ''' </summary>
    Public Function V5_getSBCessTaxRule61As() As V5.T_GENERAL_DATA_ONE()
        Dim arrReturn As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim obj As V5.T_GENERAL_DATA_ONE = Nothing

            ' Monthly is tested on every call, so switching m_ReturnUnitPeriod between calls
            ' changes the row count and tags of the next result without any reset.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DA2_First goes under AprOct in both layouts. A value of 249.5 formatted with
                    ' "F0" is a rounding midpoint, so prefer non-midpoint figures such as 249.6,
                    ' which becomes "250", when checking output by hand.
                    .Value = Me.DA2_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA2_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The third row exists only in the monthly layout and carries DA2_Third under
                    ' JunDec.
                    .Value = Me.DA2_Third.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA2_Fourth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA2_Fifth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA2_Sixth.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    ' Description Total marks the closing row. Callers that look for the total by
                    ' scanning for a row whose Description is specified will find it here, and
                    ' only here.
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    ' The total comes straight from DA2_Total; this method does no arithmetic on
                    ' the rows.
                    .Value = Me.DA2_Total.ToString("F0")
                End With
                arrReturn.Add(obj)

            Else
                ' Short layout: DA2_First under AprOct, then DA2_Second under JulJan, then the
                ' Total.
                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA2_First.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA2_Second.ToString("F0")
                End With
                arrReturn.Add(obj)

                obj = New V5.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.DA2_Total.ToString("F0")
                End With
                arrReturn.Add(obj)
            End If

            ' On success all rows are returned in the order they were added.
            Return arrReturn.ToArray
        Catch ex As Exception
            ' A debugger check chooses between the detailed dialog, which includes the stack
            ' trace, and the short one. Neither choice affects what is returned.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSBCessTaxRule61As ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSBCessTaxRule61As " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A failure still yields an array, which may be empty, and no exception reaches the
            ' caller.
            Return arrReturn.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds V5 rows from the DA3_ fields. V6_getSBCessRule63ExcessPaidEarly reads the same fields
    ''' for the V6 schema.
    ''' </summary>
    Public Function V5_getSBCessRule63ExcessPaidEarly() As V5.T_GENERAL_DATA_ONE()
        ' The list outlives the Try so that its contents, complete or not, can be returned from
        ' either path.
        Dim lst As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim tmp As V5.T_GENERAL_DATA_ONE = Nothing

            ' Monthly gives six tagged rows plus the Total. Any other period value gives AprOct
            ' and JulJan plus the Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The unqualified DA3_First refers to the same instance field that the
                    ' Me.-prefixed builders use. With DA3_First at 75.2 the row value is "75".
                    .Value = DA3_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA3_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA3_Third.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA3_Fourth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' AugFeb is the fifth monthly tag and takes DA3_Fifth. No short-layout row
                    ' uses AugFeb.
                    .Value = DA3_Fifth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA3_Sixth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    ' Closing row of the list, tagged by Description rather than Duration, with
                    ' Value taken from DA3_Total as stored.
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = DA3_Total.ToString("F0")
                End With
                lst.Add(tmp)

            Else
                ' DA3_First and DA3_Second are the only period fields read here. Their tags are
                ' AprOct and JulJan, not the monthly pair AprOct and MayNov.
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA3_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA3_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = DA3_Total.ToString("F0")
                End With
                lst.Add(tmp)

            End If

            ' The complete array is returned here on success.
            Return lst.ToArray

        Catch ex As Exception
            ' Fully qualifying System.Diagnostics.Debugger makes no difference to behaviour; it is
            ' the same Debugger.IsAttached check as in the other builders.
            If System.Diagnostics.Debugger.IsAttached Then
                ' The line continuation only splits the call. The text still opens with
                ' "V5.getSBCessRule63ExcessPaidEarly : " followed by Err and Stack lines.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                    "V5.getSBCessRule63ExcessPaidEarly ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSBCessRule63ExcessPaidEarly " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial rows on failure, as in the other builders. The dialog has already been
            ' closed by the time this returns, because MessageBox.Show blocks until then.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds V5 rows from the DA4_ fields. V6_getSBCessRule64AExcessPaidEarly reads the same DA4_
    ''' fields, while V6_getSBCExcessPaidEarlierAdjusts4C uses a separate DA4_1_ set.
    ''' </summary>
    Public Function V5_getSBCessRule64AExcessPaidEarly() As V5.T_GENERAL_DATA_ONE()
        Dim lst As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim tmp As V5.T_GENERAL_DATA_ONE = Nothing

            ' Selects the layout from m_ReturnUnitPeriod at call time. The other V5 cess builders
            ' are separate calls, so each reads the period on its own.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DA4_First formatted with no decimals, so 12.9 becomes "13" and 12.1 becomes
                    ' "12".
                    .Value = DA4_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA4_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA4_Third.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA4_Fourth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    ' Fifth monthly row, AugFeb, from DA4_Fifth.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA4_Fifth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA4_Sixth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' DA4_Total is written without being compared to DA4_First through DA4_Sixth.
                    .Value = DA4_Total.ToString("F0")
                End With
                lst.Add(tmp)

            Else
                ' Short layout: the first and second DA4_ fields under AprOct and JulJan, then the
                ' Total.
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA4_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA4_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = DA4_Total.ToString("F0")
                End With
                lst.Add(tmp)

            End If

            ' Returned array on success.
            Return lst.ToArray

        Catch ex As Exception
            ' Debugger-dependent dialog; the result of the OK/Cancel box is ignored.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                    "V5.getSBCessRule64AExcessPaidEarly ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSBCessRule64AExcessPaidEarly " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure, the rows already added are returned and the exception stops here.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds V5 rows from the DA5_ fields. V6_getSBCessBookGovtDeptAdjs reads the same DA5_
    ''' fields, whereas V6_getBookGovtDeptAdjs draws on the separate D7_ set.
    ''' </summary>
    Public Function V5_getSBCessBookGovtDeptAdjs() As V5.T_GENERAL_DATA_ONE()
        Dim lst As New List(Of V5.T_GENERAL_DATA_ONE)
        Try
            Dim tmp As V5.T_GENERAL_DATA_ONE = Nothing

            ' Monthly selects the long list; any other period value gives the two-period list.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DA5_First under AprOct. A DA5_First of -40 would be written with the
                    ' negative sign of the current culture, because ToString without a provider
                    ' follows that culture.
                    .Value = DA5_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' JunDec, the third monthly row, from DA5_Third.
                    .Value = DA5_Third.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_Fourth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_Fifth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_Sixth.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The Total row copies DA5_Total. If DA5_Total is 0 while period rows hold
                    ' values, a 0 total is written beside them.
                    .Value = DA5_Total.ToString("F0")
                End With
                lst.Add(tmp)

            Else
                ' Short layout, with DA5_Third to DA5_Sixth left unread.
                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_First.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_Second.ToString("F0")
                End With
                lst.Add(tmp)

                tmp = New V5.T_GENERAL_DATA_ONE
                With tmp
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = DA5_Total.ToString("F0")
                End With
                lst.Add(tmp)

            End If

            ' The finished array is returned on success.
            Return lst.ToArray

        Catch ex As Exception
            ' Shows the stack trace only when a debugger is attached.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                    "V5.getSBCessBookGovtDeptAdjs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSBCessBookGovtDeptAdjs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever was built before the exception.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Produces V5 T_GENERAL_DATA_THREE rows from the DA6_ fields, in the same shape as
    ''' V5_getTotalTaxPaids but for the DA6_ set. V6_getSBCessTotalTaxPaids reads the same DA6_
    ''' fields.
    ''' </summary>
    Public Function V5_getSBCessTotalTaxPaids() As V5.T_GENERAL_DATA_THREE()
        Dim lstDatas As New List(Of V5.T_GENERAL_DATA_THREE)

        ' Assigned once on each path and returned after the Try block, as in V5_getTotalTaxPaids.
        Dim vData() As V5.T_GENERAL_DATA_THREE
        Try

            Dim objData As V5.T_GENERAL_DATA_THREE = Nothing

            ' The test is the same one used by every builder in this class; keeping them identical
            ' is what keeps the row counts of related sections in step for one return.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DA6_First formatted with "F0"; a value of 3333.33 is written as "3333".
                    .Value = DA6_First.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA6_Second.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA6_Third.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA6_Fourth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA6_Fifth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA6_Sixth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .DurationSpecified = False
                    ' Uses the T_GENERAL_DATA_THREE Description enum for the Total tag.
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' DA6_Total as stored, with no recomputation from the six rows.
                    .Value = DA6_Total.ToString("F0")
                End With
                lstDatas.Add(objData)

            Else

                ' Short layout, DA6_First and DA6_Second under AprOct and JulJan.
                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA6_First.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA6_Second.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = DA6_Total.ToString("F0")
                End With
                lstDatas.Add(objData)

            End If
            ' Array copy after all rows are appended.
            vData = lstDatas.ToArray

        Catch ex As Exception
            ' Detailed or short dialog depending on whether a debugger is attached; the return
            ' path is the same either way.
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSBCessTotalTaxPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSBCessTotalTaxPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure, the partial rows are returned, so a caller may get fewer than three rows
            ' without an exception.
            vData = lstDatas.ToArray
        End Try
        Return vData

    End Function

    ''' <summary>
    ''' Builds V6 rows from the D7_ fields. Being Friend, it is callable only within the same
    ''' assembly, unlike the Public V4 and V5 builders above.
    ''' </summary>
    Friend Function V6_getBookGovtDeptAdjs() As V6.T_GENERAL_DATA_ONE()
        Dim arr As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            Dim Tgen As V6.T_GENERAL_DATA_ONE = Nothing
            ' Monthly yields the long list; anything else yields AprOct, JulJan and Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' V6 row types take the same Duration, Value and Specified members as the V5
                    ' ones, but are separate types, so V5 rows cannot be passed where these are
                    ' expected. D7_First at 18.7 is written as "19".
                    .Value = D7_First.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Second.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Third.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Fourth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    ' Fifth monthly row, AugFeb, from D7_Fifth.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Fifth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Sixth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .DurationSpecified = False
                    ' Description Total on the V6 enum marks the closing row.
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' D7_Total is copied as stored.
                    .Value = D7_Total.ToString("F0")
                End With
                arr.Add(Tgen)
            Else
                ' Short layout from D7_First and D7_Second only.
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_First.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Second.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D7_Total.ToString("F0")
                End With
                arr.Add(Tgen)

            End If

            ' Returns the complete array on success.
            Return arr.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' The text is labelled "V6.V6_getBookGovtDeptAdjs ", and the stack trace is shown
                ' only when a debugger is attached.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.V6_getBookGovtDeptAdjs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Concatenating with + gives the same text here as &, because both operands are
                ' strings.
                MessageBox.Show("V6.V6_getBookGovtDeptAdjs " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial array on failure, with no exception passed on.
            Return arr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds V6 T_GENERAL_DATA_THREE rows from the same D8_ fields that V5_getTotalTaxPaids uses.
    ''' The two methods must show the same figures, and they differ only in the output types.
    ''' </summary>
    Friend Function V6_getTotalTaxPaids() As V6.T_GENERAL_DATA_THREE()

        ' Declared before the Try so that the Catch can return what has been built.
        Dim toReturnValue As New List(Of V6.T_GENERAL_DATA_THREE)

        Try

            Dim gd3 As V6.T_GENERAL_DATA_THREE = Nothing

            ' The Me. qualifier on m_ReturnUnitPeriod does not change the test; it is the same
            ' field the other builders read.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' D8_First under AprOct. With 7000.6 the value is "7001", matching what
                    ' V5_getTotalTaxPaids writes for the same field.
                    .Value = Me.D8_First.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D8_Second.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D8_Third.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' The blank lines inside this With block do not affect the row; Value is set
                    ' after the flags, as in every other row.
                    .Value = Me.D8_Fourth.ToString("F0")

                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.D8_Fifth.ToString("F0")

                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.D8_Sixth.ToString("F0")

                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' D8_Total as stored; V5 and V6 totals match because both read this one field.
                    .Value = Me.D8_Total.ToString("F0")
                End With
                toReturnValue.Add(gd3)

            Else 'Double Period

                ' In the short layout, D8_First goes under AprOct and D8_Second under JulJan.
                ' D8_Third to D8_Sixth are not read.
                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D8_First.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.D8_Second.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.D8_Total.ToString("F0")
                End With
                toReturnValue.Add(gd3)

            End If

            ' Returns all rows on success.
            Return toReturnValue.ToArray

        Catch ex As Exception

            If System.Diagnostics.Debugger.IsAttached Then
                ' The continued lines build the same three-line text as the other builders: label,
                ' Err line and Stack line, separated by Environment.NewLine.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                                  Environment.NewLine, _
                                                  "V6.V6_getTotalTaxPaids ", _
                                                  ex.Message, _
                                                  ex.StackTrace), _
                                                  "Dortaza easy to e-file ST3", _
                                                  MessageBoxButtons.OKCancel, _
                                                  MessageBoxIcon.Error)
            Else
                ' Short dialog without a stack trace when no debugger is attached.
                MessageBox.Show("V6.V6_getTotalTaxPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Rows added before a failure are returned as the result.
            Return toReturnValue.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds V6 rows from the DA1_ fields shared with V5_getSBCessPaidInCash, so both schema
    ''' outputs of one return carry the same cash cess figures.
    ''' </summary>
    Friend Function V6_getSBCessPaidInCash() As V6.T_GENERAL_DATA_ONE()

        Dim clts As New List(Of V6.T_GENERAL_DATA_ONE)

        Try
            Dim obj As V6.T_GENERAL_DATA_ONE = Nothing

            ' The period test is evaluated once, before any row is built, so all rows of one call
            ' share a single layout.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DA1_First under AprOct; 88.49 becomes "88".
                    .Value = Me.DA1_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA1_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA1_Third.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA1_Fourth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' AugFeb, the fifth monthly row, from DA1_Fifth.
                    .Value = Me.DA1_Fifth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA1_Sixth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' DA1_Total is copied without being summed from the rows.
                    .Value = Me.DA1_Total.ToString("F0")
                End With
                clts.Add(obj)

            Else

                ' The short layout reads DA1_First and DA1_Second only.
                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA1_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA1_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.DA1_Total.ToString("F0")
                End With
                clts.Add(obj)

            End If

            ' ToArray() with parentheses is the same call as ToArray without them.
            Return clts.ToArray()

        Catch ex As Exception
            ' Diagnostics.Debugger resolves to the same System.Diagnostics type used by the other
            ' builders.
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSBCessPaidInCash ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Prefixing "" leaves the text unchanged: the label plus the exception message.
                MessageBox.Show("" & "V6.getSBCessPaidInCash " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial rows on failure.
            Return clts.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds V6 rows from the DA2_ fields shared with V5_getSBCessTaxRule61As.
    ''' </summary>
    Friend Function V6_getSBCessTaxRule61As() As V6.T_GENERAL_DATA_ONE()
        Dim oList As New List(Of V6.T_GENERAL_DATA_ONE)
        Try

            Dim oData As V6.T_GENERAL_DATA_ONE = Nothing
            ' Monthly gives the six tagged rows and the Total; any other value gives two rows and
            ' the Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DA2_First under AprOct; 61.51 becomes "62".
                    .Value = Me.DA2_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA2_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA2_Third.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA2_Fourth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA2_Fifth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' SepMar is the last monthly period row and takes DA2_Sixth. It comes just
                    ' before the Total.
                    .Value = Me.DA2_Sixth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' DA2_Total as stored.
                    .Value = Me.DA2_Total.ToString("F0")
                End With
                oList.Add(oData)
            Else
                ' Short layout from DA2_First and DA2_Second.
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA2_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA2_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.DA2_Total.ToString("F0")
                End With
                oList.Add(oData)
            End If

            ' Complete array on success.
            Return oList.ToArray()
        Catch ex As Exception
            ' The dialog title is held in a local so that both dialog branches use the same
            ' caption.
            Dim sTitle As String = "Dortaza easy to e-file ST3"
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSBCessTaxRule61As ", ex.Message, ex.StackTrace), sTitle, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSBCessTaxRule61As " & ex.Message, sTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows built before the exception.
            Return oList.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds V6 rows from the DA3_ fields shared with V5_getSBCessRule63ExcessPaidEarly.
    ''' </summary>
    Friend Function V6_getSBCessRule63ExcessPaidEarly() As V6.T_GENERAL_DATA_ONE()
        Dim oList As New List(Of V6.T_GENERAL_DATA_ONE)
        Try

            Dim oData As V6.T_GENERAL_DATA_ONE = Nothing
            ' Layout chosen from m_ReturnUnitPeriod at call time.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DA3_First under AprOct; 0.4 becomes "0", so values below one half are
                    ' written as zero.
                    .Value = Me.DA3_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA3_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA3_Third.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA3_Fourth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA3_Fifth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA3_Sixth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' DA3_Total copied as stored.
                    .Value = Me.DA3_Total.ToString("F0")
                End With
                oList.Add(oData)
            Else
                ' Short layout from DA3_First and DA3_Second.
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA3_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA3_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.DA3_Total.ToString("F0")
                End With
                oList.Add(oData)
            End If

            ' Array returned on success.
            Return oList.ToArray()
        Catch ex As Exception
            Dim sTitle As String = "Dortaza easy to e-file ST3"
            If System.Diagnostics.Debugger.IsAttached Then
                ' The stack-trace dialog appears only under a debugger, and its button result is
                ' ignored.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSBCessRule63ExcessPaidEarly ", ex.Message, ex.StackTrace), sTitle, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSBCessRule63ExcessPaidEarly " & ex.Message, sTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial rows on failure.
            Return oList.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds V6 rows from the DA4_ fields, the same set V5_getSBCessRule64AExcessPaidEarly reads.
    ''' The DA4_1_ set used by the next builder is separate.
    ''' </summary>
    Friend Function V6_getSBCessRule64AExcessPaidEarly() As V6.T_GENERAL_DATA_ONE()
        Dim oList As New List(Of V6.T_GENERAL_DATA_ONE)
        Try

            Dim oData As V6.T_GENERAL_DATA_ONE = Nothing
            ' Monthly versus any other value, as in the other builders.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DA4_First under AprOct; 149.99 becomes "150".
                    .Value = Me.DA4_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_Third.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_Fourth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_Fifth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_Sixth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' DA4_Total as stored.
                    .Value = Me.DA4_Total.ToString("F0")
                End With
                oList.Add(oData)
            Else
                ' Short layout from DA4_First and DA4_Second.
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.DA4_Total.ToString("F0")
                End With
                oList.Add(oData)
            End If

            ' Array returned on success.
            Return oList.ToArray()
        Catch ex As Exception
            Dim sTitle As String = "Dortaza easy to e-file ST3"
            If System.Diagnostics.Debugger.IsAttached Then
                ' Detailed dialog under a debugger.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSBCessRule64AExcessPaidEarly ", ex.Message, ex.StackTrace), sTitle, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSBCessRule64AExcessPaidEarly " & ex.Message, sTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial rows on failure.
            Return oList.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds V6 rows from the DA4_1_ fields, which only this builder reads. Values entered under
    ''' DA4_ therefore do not show up here, and the reverse is also true.
    ''' </summary>
    Friend Function V6_getSBCExcessPaidEarlierAdjusts4C() As V6.T_GENERAL_DATA_ONE()
        Dim oList As New List(Of V6.T_GENERAL_DATA_ONE)
        Try

            Dim oData As V6.T_GENERAL_DATA_ONE = Nothing
            ' Same period test as the rest of the class.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DA4_1_First under AprOct; 1000.5 is a rounding midpoint, so use values such
                    ' as 1000.6, which becomes "1001", when checking output by hand.
                    .Value = Me.DA4_1_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_1_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_1_Third.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_1_Fourth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_1_Fifth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_1_Sixth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' DA4_1_Total as stored, not summed.
                    .Value = Me.DA4_1_Total.ToString("F0")
                End With
                oList.Add(oData)
            Else
                ' Short layout from DA4_1_First and DA4_1_Second.
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_1_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA4_1_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.DA4_1_Total.ToString("F0")
                End With
                oList.Add(oData)
            End If

            ' Array returned on success.
            Return oList.ToArray()
        Catch ex As Exception
            Dim sTitle As String = "Dortaza easy to e-file ST3"
            If System.Diagnostics.Debugger.IsAttached Then
                ' The dialog text uses the label string written here, so searching messages for
                ' this method's own name will not match it.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExcessPaidEarlierAdjusts4A ", ex.Message, ex.StackTrace), sTitle, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getExcessPaidEarlierAdjusts4A " & ex.Message, sTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial rows on failure.
            Return oList.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds V6 rows from the DA5_ fields shared with V5_getSBCessBookGovtDeptAdjs.
    ''' </summary>
    Friend Function V6_getSBCessBookGovtDeptAdjs() As V6.T_GENERAL_DATA_ONE()
        Dim arr As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            Dim Tgen As V6.T_GENERAL_DATA_ONE = Nothing
            ' Monthly gives the long list; anything else gives the short one.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DA5_First under AprOct; 2.5 is a midpoint, and 2.6 becomes "3".
                    .Value = DA5_First.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_Second.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_Third.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_Fourth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_Fifth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_Sixth.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' DA5_Total as stored.
                    .Value = DA5_Total.ToString("F0")
                End With
                arr.Add(Tgen)
            Else
                ' Short layout from DA5_First and DA5_Second.
                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_First.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = DA5_Second.ToString("F0")
                End With
                arr.Add(Tgen)

                Tgen = New V6.T_GENERAL_DATA_ONE
                With Tgen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = DA5_Total.ToString("F0")
                End With
                arr.Add(Tgen)

            End If

            ' Array returned on success.
            Return arr.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' Error dialog with the stack trace when a debugger is attached.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.V6_getSBCessBookGovtDeptAdjs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.V6_getSBCessBookGovtDeptAdjs " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial rows on failure.
            Return arr.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds V6 T_GENERAL_DATA_THREE rows from the DA6_ fields shared with
    ''' V5_getSBCessTotalTaxPaids.
    ''' </summary>
    Friend Function V6_getSBCessTotalTaxPaids() As V6.T_GENERAL_DATA_THREE()

        Dim toReturnValue As New List(Of V6.T_GENERAL_DATA_THREE)

        Try

            Dim gd3 As V6.T_GENERAL_DATA_THREE = Nothing

            ' Same Monthly test as the other builders, so this list's length matches the other
            ' sections built for the same return.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DA6_First under AprOct; 45.45 becomes "45".
                    .Value = Me.DA6_First.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA6_Second.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA6_Third.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.DA6_Fourth.ToString("F0")

                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.DA6_Fifth.ToString("F0")

                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.DA6_Sixth.ToString("F0")

                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' DA6_Total as stored.
                    .Value = Me.DA6_Total.ToString("F0")
                End With
                toReturnValue.Add(gd3)

            Else 'Double Period

                ' Short layout from DA6_First and DA6_Second.
                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA6_First.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DA6_Second.ToString("F0")
                End With
                toReturnValue.Add(gd3)

                gd3 = New V6.T_GENERAL_DATA_THREE
                With gd3
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.DA6_Total.ToString("F0")
                End With
                toReturnValue.Add(gd3)

            End If

            ' Array returned on success.
            Return toReturnValue.ToArray

        Catch ex As Exception

            If System.Diagnostics.Debugger.IsAttached Then
                ' Same three-line error text, built with line continuations.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                                  Environment.NewLine, _
                                                  "V6.V6_getSBCessTotalTaxPaids ", _
                                                  ex.Message, _
                                                  ex.StackTrace), _
                                                  "Dortaza easy to e-file ST3", _
                                                  MessageBoxButtons.OKCancel, _
                                                  MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.V6_getSBCessTotalTaxPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Partial rows on failure.
            Return toReturnValue.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds V6 rows from the DB1_ fields. Only V6 builders in this class read the DB_ sets.
    ''' </summary>
    Friend Function V6_getKKCPaidInCash() As V6.T_GENERAL_DATA_ONE()

        Dim clts As New List(Of V6.T_GENERAL_DATA_ONE)

        Try
            Dim obj As V6.T_GENERAL_DATA_ONE = Nothing

            ' Monthly gives the long list; any other value gives the short one.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DB1_First under AprOct; 300.3 becomes "300".
                    .Value = Me.DB1_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB1_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB1_Third.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB1_Fourth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB1_Fifth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB1_Sixth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' DB1_Total as stored.
                    .Value = Me.DB1_Total.ToString("F0")
                End With
                clts.Add(obj)

            Else

                ' Short layout from DB1_First and DB1_Second.
                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB1_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB1_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.DB1_Total.ToString("F0")
                End With
                clts.Add(obj)

            End If

            ' Array returned on success.
            Return clts.ToArray()

        Catch ex As Exception
            If Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getKKCPaidInCash ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' The leading "" has no effect on the message.
                MessageBox.Show("" & "V6.getKKCPaidInCash " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial rows on failure.
            Return clts.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds V6 rows from the DB2_ fields, in the same layout and with the same error handling as
    ''' V6_getKKCPaidInCash.
    ''' </summary>
    Friend Function V6_getKKCPaidByCenvatCredit() As V6.T_GENERAL_DATA_ONE()

        Dim clts As New List(Of V6.T_GENERAL_DATA_ONE)

        Try
            Dim obj As V6.T_GENERAL_DATA_ONE = Nothing

            ' Layout chosen from m_ReturnUnitPeriod.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DB2_First under AprOct; 19.8 becomes "20".
                    .Value = Me.DB2_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB2_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB2_Third.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB2_Fourth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB2_Fifth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB2_Sixth.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' DB2_Total as stored.
                    .Value = Me.DB2_Total.ToString("F0")
                End With
                clts.Add(obj)

            Else

                ' Short layout from DB2_First and DB2_Second.
                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB2_First.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB2_Second.ToString("F0")
                End With
                clts.Add(obj)

                obj = New V6.T_GENERAL_DATA_ONE
                With obj
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.DB2_Total.ToString("F0")
                End With
                clts.Add(obj)

            End If

            ' Array returned on success.
            Return clts.ToArray()

        Catch ex As Exception
            If Diagnostics.Debugger.IsAttached Then
                ' Stack trace shown only under a debugger.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getKKCPaidByCenvatCredit ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("" & "V6.getKKCPaidByCenvatCredit " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial rows on failure.
            Return clts.ToArray()
        End Try

    End Function

    ''' <summary>
    ''' Builds V6 rows from the DB3_ fields, in the same layout as the other KK cess builders.
    ''' </summary>
    Friend Function V6_getKKCRuleSixOneAs() As V6.T_GENERAL_DATA_ONE()
        Dim oList As New List(Of V6.T_GENERAL_DATA_ONE)
        Try

            Dim oData As V6.T_GENERAL_DATA_ONE = Nothing
            ' Monthly gives the long list; any other value gives the short one.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' DB3_First under AprOct; 7.7 becomes "8".
                    .Value = Me.DB3_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB3_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB3_Third.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB3_Fourth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB3_Fifth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB3_Sixth.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' DB3_Total as stored, not summed from the rows.
                    .Value = Me.DB3_Total.ToString("F0")
                End With
                oList.Add(oData)
            Else
                ' Short layout from DB3_First and DB3_Second.
                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB3_First.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.DB3_Second.ToString("F0")
                End With
                oList.Add(oData)

                oData = New V6.T_GENERAL_DATA_ONE
                With oData
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.DB3_Total.ToString("F0")
                End With
                oList.Add(oData)
            End If

            ' Array returned on success.
            Return oList.ToArray()
        Catch ex As Exception
            Dim sTitle As String = "Dortaza easy to e-file ST3"
            If System.Diagnostics.Debugger.IsAttached Then
                ' Detailed dialog under a debugger, with the caption taken from sTitle.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getKKCRuleSixOneAs ", ex.Message, ex.StackTrace), sTitle, MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getKKCRuleSixOneAs " & ex.Message, sTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial rows on failure, with no exception passed on.
            Return oList.ToArray()
        End Try
    End Function

End Class
