Partial Public Class clsPartI31

    ''' <summary>
    ''' Builds the free-text detail for other credit utilised. Exactly one entry is written, under
    ''' AprOct, whatever the return period.
    ''' </summary>
    Friend Function V6_getUtilizedSpecifys() As V6.T_GENERAL_DATA_SPEC()
        ' lst is declared before the Try so that the normal path and the catch path both return
        ' from the same list.
        Dim lst As New List(Of V6.T_GENERAL_DATA_SPEC)
        Try
            Dim item As V6.T_GENERAL_DATA_SPEC = Nothing
            ' Each call builds a new item, so the array returned never shares an entry object with
            ' an array from an earlier call.
            item = New V6.T_GENERAL_DATA_SPEC
            With item
                ' Duration is set to AprOct on every call, whatever value m_ReturnUnitPeriod
                ' holds, so monthly and non-monthly returns produce identical output here.
                .Duration = V6.T_GENERAL_DATA_SPECDuration.AprOct
                ' Under the XmlSerializer Specified convention, Duration is written only because
                ' this flag is True, and Description is left out.
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' Trim throws when OtherCreditUtilizedDetails is Nothing. The catch then shows the
                ' message and returns an empty array.
                .Value = OtherCreditUtilizedDetails.Trim
            End With
            ' The item is added only after every property is assigned. If Value fails, the
            ' half-built item never reaches the list.
            lst.Add(item)
            ' ToArray copies the list into a new one-element array, so changes to lst after this
            ' point cannot reach the caller.
            Return lst.ToArray
        Catch ex As Exception
            ' With a debugger attached, the stack trace is shown as well; otherwise only the
            ' message is shown. The button pressed is not read in either case.
            If Debugger.IsAttached Then
                ' In the format string, {1} is the method label and {0} is the line break. The
                ' text reads "label: ", then "Err: message" on the next line, then "Stack: trace"
                ' on the line after that.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getUtilizedSpecifys ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                ' The label ends with a space, so concatenation gives, for example,
                ' "V6.getUtilizedSpecifys Object reference not set..." with the two parts
                ' separated.
                MessageBox.Show("V6.getUtilizedSpecifys " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' Callers can receive an empty array here instead of an exception.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Monthly filers get six entries, AprOct through SepMar, taken from First to Sixth in that
    ''' order. Others get two entries, AprOct and JulJan, taken from First and Second. So Second
    ''' feeds MayNov for monthly returns but JulJan otherwise.
    ''' </summary>
    Friend Function V6_getOtherCREDITUTILIZED() As V6.T_GENERAL_DATA_TWO()
        ' The list sits outside the Try so the catch can hand back whatever entries were added
        ' before an exception.
        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim item As V6.T_GENERAL_DATA_TWO = Nothing
            ' Any m_ReturnUnitPeriod value other than Monthly takes the Else branch and yields two
            ' entries. Only Monthly yields six.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_TWO
                With item
                    ' The order of Add calls sets the array order, so index 0 is AprOct and index
                    ' 5 is SepMar for monthly returns.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 writes a whole number with no decimal separator, so 1234.56 becomes
                    ' "1235".
                    .Value = I3_3_8_First.ToString("F0")
                End With
                lst.Add(item)

                ' A new instance is required before each With block. Reassigning properties on the
                ' previous item would overwrite the entry already stored in lst.
                item = New V6.T_GENERAL_DATA_TWO
                With item
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' ToString with a format and no format provider uses the current culture, so
                    ' the output follows the machine's number settings.
                    .Value = I3_3_8_Second.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_TWO
                With item
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' If this conversion throws, the AprOct and MayNov entries already in lst are
                    ' what the catch returns.
                    .Value = I3_3_8_Third.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_TWO
                With item
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Fourth.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_TWO
                With item
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Fifth.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_TWO
                With item
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Sixth.ToString("F0")
                End With
                lst.Add(item)
            Else
                ' Only AprOct and JulJan are used for non-monthly returns. MayNov, JunDec, AugFeb
                ' and SepMar are never written in this branch.
                item = New V6.T_GENERAL_DATA_TWO
                With item
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In the two-entry branch, First still feeds AprOct, the same as in the
                    ' monthly branch. Only the field behind the second entry differs.
                    .Value = I3_3_8_First.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_TWO
                With item
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Second.ToString("F0")
                End With
                lst.Add(item)
            End If
            ' Monthly returns produce a six-element array and all others a two-element array,
            ' unless an exception cuts the list short.
            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getOtherCREDITUTILIZED ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                MessageBox.Show("V6.getOtherCREDITUTILIZED " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' Returns the entries added before the failure. If I3_3_8_Third throws, the caller
            ' gets a two-item array with no exception.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Same period layout as V6_getOtherCREDITUTILIZED, using the I3_3_9 fields. This type gets no
    ''' DescriptionSpecified setting.
    ''' </summary>
    Friend Function V6_getTotalCREDITUTILIZED() As V6.T_GENERAL_DATA_FOUR()
        ' Like the other V6 builders, this method keeps its list outside the Try so the catch can
        ' return a partial array.
        Dim lst As New List(Of V6.T_GENERAL_DATA_FOUR)
        Try
            Dim item As V6.T_GENERAL_DATA_FOUR = Nothing
            ' Each V6 period builder reads m_ReturnUnitPeriod on its own. The arrays agree in
            ' length only if that field is unchanged between their calls.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    ' Only DurationSpecified is set on these items. Duration is therefore written,
                    ' and no Description flag is touched.
                    .DurationSpecified = True
                    .Value = I3_3_9_First.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_3_9_Second.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_3_9_Third.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_9_Fourth.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    ' If I3_3_9_Fifth throws, the catch returns four entries, AprOct through
                    ' JulJan.
                    .Value = I3_3_9_Fifth.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_3_9_Sixth.ToString("F0")
                End With
                lst.Add(item)
            Else
                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' For a non-monthly return, I3_3_9_First becomes the AprOct value and
                    ' I3_3_9_Second the JulJan value.
                    .Value = I3_3_9_First.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_9_Second.ToString("F0")
                End With
                lst.Add(item)
            End If
            ' A complete run returns six or two entries, matching V6_getOtherCREDITUTILIZED for
            ' the same m_ReturnUnitPeriod.
            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTotalCREDITUTILIZED ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                MessageBox.Show("V6.getTotalCREDITUTILIZED " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' The caller cannot tell a partial array from a complete one except by its length.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Same period layout as V6_getOtherCREDITUTILIZED, using the I3_4 fields.
    ''' </summary>
    Friend Function V6_getClosingBalance() As V6.T_GENERAL_DATA_FOUR()
        ' The list is declared outside the Try, as in the other builders, so a failure still
        ' yields the entries built so far.
        Dim lst As New List(Of V6.T_GENERAL_DATA_FOUR)
        Try
            Dim item As V6.T_GENERAL_DATA_FOUR = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' Example: with I3_4_First at 10.4, F0 gives "10". With 3.6 it gives "4",
                    ' because the fraction is rounded, not truncated.
                    .Value = I3_4_First.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_4_Second.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_4_Third.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Fourth.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_4_Fifth.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_4_Sixth.ToString("F0")
                End With
                lst.Add(item)
            Else
                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' For a non-monthly return with I3_4_First = 10.4 and I3_4_Second = 3.6, the
                    ' result is AprOct "10" and JulJan "4".
                    .Value = I3_4_First.ToString("F0")
                End With
                lst.Add(item)

                item = New V6.T_GENERAL_DATA_FOUR
                With item
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Second.ToString("F0")
                End With
                lst.Add(item)
            End If
            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getClosingBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                MessageBox.Show("V6.getClosingBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' Both branches end here on failure with a shorter array and no exception for the
            ' caller.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Assembles the Ver3 credit block in the order opening, taken, utilised, closing. If one
    ''' assignment throws, the earlier parts stay filled, the later ones stay unset, and the object
    ''' is still returned.
    ''' </summary>
    Public Function getCenvatTakenAndUtilised_Ver3() As ST3V3.CENVATCRSTCE
        ' cenvat is created before the Try so the catch can return the same object with whatever
        ' parts were assigned.
        Dim cenvat As New ST3V3.CENVATCRSTCE
        Try
            With cenvat
                ' getOpeningBalance_Ver3 catches its own exceptions and returns an array, so an
                ' error inside it shows its own message and the later assignments still run.
                .OPENINGBALANCES = getOpeningBalance_Ver3()
                ' getCenvatCreditTaken_Ver3 also catches internally and always returns its object,
                ' so failures there do not reach this method's catch.
                .CREDITTAKENON = getCenvatCreditTaken_Ver3()
                .CREDITUTILIZED = getCenvatCreditUtilized_Ver3()
                .CENVATCLOBALS = getClosingBalance_Ver3()
            End With
            ' The object is returned whole even when some of its members came back as short arrays
            ' from the builders.
            Return cenvat
        Catch ex As Exception
            ' Ver3 handlers show only the message, with caption "eMsg". They have no debugger
            ' check and no stack trace, unlike the V6 handlers.
            MessageBox.Show("getCenvatTakenAndUtilised_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return cenvat
        End Try
    End Function

    ''' <summary>
    ''' Ver3 writes only the later periods, unlike the V6 builders. Monthly filers get JulJan,
    ''' AugFeb and SepMar from Fourth to Sixth. Others get a single JulJan entry from Second. First
    ''' to Third are never read here.
    ''' </summary>
    Public Function getOpeningBalance_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' The list is held outside the Try so the catch can return the entries added before a
        ' failure.
        Dim lst As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim item As ST3V3.T_GENERAL_DATA_TWO = Nothing
            ' Monthly returns yield three entries here. All other values of m_ReturnUnitPeriod
            ' yield one.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New ST3V3.T_GENERAL_DATA_TWO
                With item
                    ' Example: with I3_1_Fourth = 5, Fifth = 6 and Sixth = 7, a monthly return
                    ' gives JulJan "5", AugFeb "6" and SepMar "7", in that array order.
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Fourth.ToString("F0")
                End With
                lst.Add(item)

                item = New ST3V3.T_GENERAL_DATA_TWO
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Fifth.ToString("F0")
                End With
                lst.Add(item)

                item = New ST3V3.T_GENERAL_DATA_TWO
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' If this conversion throws, the catch returns the JulJan and AugFeb entries
                    ' only.
                    .Value = I3_1_Sixth.ToString("F0")
                End With
                lst.Add(item)
            Else
                item = New ST3V3.T_GENERAL_DATA_TWO
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Second is used here, not First. The single JulJan entry takes the same field
                    ' that feeds JulJan in the V6 two-period branch.
                    .Value = I3_1_Second.ToString("F0")
                End With
                lst.Add(item)
            End If
            ' The normal path returns three entries or one, depending on the branch taken above.
            Return lst.ToArray
        Catch ex As Exception
            MessageBox.Show("getOpeningBalance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' As in the V6 builders, a failure shows a message and still returns an array instead
            ' of passing the exception on.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Fills the taken block field by field. A failure leaves the later fields unset in the
    ''' returned object.
    ''' </summary>
    Public Function getCenvatCreditTaken_Ver3() As ST3V3.CREDITTAKENON
        ' taken is created before the Try so a partly filled object can still be returned from the
        ' catch.
        Dim taken As New ST3V3.CREDITTAKENON
        Try
            With taken
                ' getInputs_Ver3 catches its own errors and returns an array. A failure there is
                ' reported but does not stop CAPITALGOODS and the later fields from being filled.
                .INPUTS = getInputs_Ver3()
                .CAPITALGOODS = getCapitalGoods_Ver3()
                .DIRECTINPUTSERVICESRECDS = getDirectInputServices_Ver3()
                .INPUTSERVICEDISTRIBUTORRECDS = getInputServiceDistributor_Ver3()
                .LTUINTERUNITTRANSFERS = getPaymentLtuInterUnitTransfer_Ver3()
                .CREDITTAKENOTHERS = getOtherCreditTaken_Ver3()
                .PLEASESPECIFYS = getTakenSpecifys_Ver3()
                ' TOTALS comes from its own call and is assigned last. This method does not sum
                ' the arrays assigned above.
                .TOTALS = getTotalCreditTaken_Ver3()
            End With
            Return taken
        Catch ex As Exception
            MessageBox.Show("getCenvatCreditTaken_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return taken
        End Try
    End Function

    ''' <summary>
    ''' Same period layout as getOpeningBalance_Ver3, using the I3_2_1 fields.
    ''' </summary>
    Public Function getInputs_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        ' The list is declared outside the Try, matching getOpeningBalance_Ver3, so partial
        ' results survive an exception.
        Dim lst As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim item As ST3V3.T_GENERAL_DATA_TWO = Nothing
            ' The branch test and entry counts are the same as in getOpeningBalance_Ver3: three
            ' entries for Monthly, one otherwise.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New ST3V3.T_GENERAL_DATA_TWO
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Example: I3_2_1_Fourth = 1234.56 becomes "1235" under the JulJan entry.
                    .Value = I3_2_1_Fourth.ToString("F0")
                End With
                lst.Add(item)

                item = New ST3V3.T_GENERAL_DATA_TWO
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Fifth.ToString("F0")
                End With
                lst.Add(item)

                item = New ST3V3.T_GENERAL_DATA_TWO
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Sixth.ToString("F0")
                End With
                lst.Add(item)
            Else
                item = New ST3V3.T_GENERAL_DATA_TWO
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The single non-monthly entry reads I3_2_1_Second, not I3_2_1_First, matching
                    ' the opening balance layout.
                    .Value = I3_2_1_Second.ToString("F0")
                End With
                lst.Add(item)
            End If
            Return lst.ToArray
        Catch ex As Exception
            MessageBox.Show("getOpeningBalance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' Entries added before the exception are returned, so a failure on Sixth leaves a
            ' two-element array.
            Return lst.ToArray
        End Try
    End Function

End Class
