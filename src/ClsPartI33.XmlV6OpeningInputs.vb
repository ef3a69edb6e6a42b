' Assembles the SHEC cess credit section of the V6 XML model from numeric fields of clsPartI33.
' V6_getSHECessTakenAndUtilised is the entry point: it fills the opening balance, credit taken,
' credit utilised and closing balance, and V6_getCenvatCreditTaken in turn fills the credit-taken
' rows from per-row getters. Each row getter reads m_ReturnUnitPeriod and emits six
' duration-tagged entries for a monthly return or two for any other period, with each amount
' formatted by ToString("F0"). Every method here catches its own exceptions, shows a message box
' and returns what it had built so far, rather than passing the exception on.
Imports EvsaTia.V6
Partial Public Class clsPartI33
    Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' Produces the SHEC block with its four parts. The getters each build their part from the
    ''' class's current field values, so the result reflects the state at the moment of the call.
    ''' </summary>
    Friend Function V6_getSHECessTakenAndUtilised() As V6.CENVATCRSHEEDUCESS
        ' Created before the Try so that the final Return can still hand back this object, with
        ' any parts already assigned, if an exception escapes a getter.
        Dim objCenvat As New V6.CENVATCRSHEEDUCESS
        Try
            With objCenvat
                ' The row getters shown in this file trap their own errors and return a possibly
                ' shorter array, so an error there surfaces as a message box rather than reaching
                ' this Catch.
                .SHECOPENINGBALANCES = V6_getOpeningBalance()
                .SHECCREDITTAKENON = V6_getCenvatCreditTaken()
                .SHECCREDITUTILIZED = V6_getCenvatCreditUtilized()
                ' Assignments run top to bottom. If one throws, the parts after it keep whatever
                ' default the V6 type gives them.
                .SHECCENVATCLOBALS = V6_getClosingBalance()
            End With
            Return objCenvat
        Catch ex As Exception
            ' With a debugger attached the message shows the label, the error text and the stack
            ' trace. Otherwise it shows only the label and the error text.
            If Debugger.IsAttached Then
                ' Placeholders are reordered: {1} is the method label and {0} is a line break. For
                ' an error "Input string was not in a correct format" the text reads
                ' "V6.getSHECessTakenAndUtilised :", then "Err: Input string…" and "Stack: …" on
                ' their own lines. The OK/Cancel result is ignored.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                "V6.getSHECessTakenAndUtilised ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Shown with an Information icon and a single OK button; execution continues after
                ' it closes.
                MessageBox.Show("V6.getSHECessTakenAndUtilised " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after the Catch; returns the partly filled object instead of Nothing.
        Return objCenvat
    End Function

    ''' <summary>
    ''' Builds the opening-balance rows from the I3_1_* fields. A monthly return yields six entries
    ''' and any other period value yields two.
    ''' </summary>
    Friend Function V6_getOpeningBalance() As V6.T_GENERAL_DATA_TWO()
        ' Entries are added in a fixed order and ToArray keeps that order, so the array order
        ' matches the duration sequence written below.
        Dim objOpenBal As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            ' One variable is reused for every entry, but each block assigns a New instance first,
            ' so the list holds distinct objects.
            Dim scrapSHEC2 As V6.T_GENERAL_DATA_TWO = Nothing
            ' Only the Monthly value takes the six-entry branch. Every other value of
            ' m_ReturnUnitPeriod falls into the two-entry Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    ' The first entry is tagged AprOct. The next five follow in order: MayNov,
                    ' JunDec, JulJan, AugFeb, SepMar.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    ' Following the XmlSerializer *Specified pattern, Duration is written only
                    ' when this flag is True. DescriptionSpecified = False leaves Description out.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" formats with no decimal places, so 1234.6 becomes "1235" and -12.4
                    ' becomes "-12". The value is sent as text, not as a number.
                    .Value = I3_1_First.ToString("F0")
                End With : objOpenBal.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    ' Second monthly slot, taken from I3_1_Second.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0")
                End With : objOpenBal.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    ' Third monthly slot, taken from I3_1_Third.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Third.ToString("F0")
                End With : objOpenBal.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    ' Fourth monthly slot, taken from I3_1_Fourth. In the two-entry branch, JulJan
                    ' is instead fed by I3_1_Second.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Fourth.ToString("F0")
                End With : objOpenBal.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    ' Fifth monthly slot, taken from I3_1_Fifth.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Fifth.ToString("F0")
                End With : objOpenBal.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    ' Sixth and last monthly slot, taken from I3_1_Sixth.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Sixth.ToString("F0")
                End With : objOpenBal.Add(scrapSHEC2)
            Else 'HY
                ' In this branch, I3_1_First goes to AprOct and I3_1_Second goes to JulJan. The
                ' Third to Sixth fields are not read.
                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_First.ToString("F0")
                End With : objOpenBal.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    ' The second half-year entry takes the JulJan tag, not MayNov, so it matches
                    ' the fourth monthly slot.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0")
                End With : objOpenBal.Add(scrapSHEC2)
            End If
            ' Returns six or two entries. The array is never empty unless an exception occurs
            ' before the first Add.
            Return objOpenBal.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                "V6.getOpeningBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getOpeningBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After an exception, returns the entries added before the failing one. For example,
            ' if formatting I3_1_Third throws on a monthly return, two entries come back.
            Return objOpenBal.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Fills the credit-taken block, row by row, from the row getters. The total row comes from
    ''' V6_getTotalCreditTaken and is not computed here from the other rows.
    ''' </summary>
    Friend Function V6_getCenvatCreditTaken() As V6.SHECCREDITTAKENON
        ' Created before the Try so the Catch can return it with whichever rows were already set.
        Dim ojbCredit As New V6.SHECCREDITTAKENON
        Try
            With ojbCredit
                .SHECINPUTS = V6_getInputs()
                .SHECCAPITALGOODS = V6_getCapitalGoods()
                .SHECDIRECTINPUTSERVICESRECDS = V6_getDirectInputServices()
                .SHECINPUTSERVICEDISTRIBUTORRECDS = V6_getInputServiceDistributor()
                .SHECLTUINTERUNITTRANSFERS = V6_getPaymentLtuInterUnitTransfer()
                .SHECCREDITTAKENOTHERS = V6_getOtherCreditTaken()
                ' PLEASESPECIFYS carries the free-text specification for the other-credit row,
                ' built by V6_getTakenSpecifys.
                .PLEASESPECIFYS = V6_getTakenSpecifys()
                .SHECTOTALS = V6_getTotalCreditTaken()
            End With
            Return ojbCredit
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                "V6.getCenvatCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getCenvatCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the partly filled block. Rows not yet assigned keep the V6 type's defaults.
            Return ojbCredit
        End Try
    End Function


    ''' <summary>
    ''' Builds the inputs row from the I3_2_1_* fields, using the same period layout as
    ''' V6_getOpeningBalance: six entries for a monthly return, two otherwise.
    ''' </summary>
    Friend Function V6_getInputs() As V6.T_GENERAL_DATA_TWO()
        Dim objInputs As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim scrapSHEC2 As V6.T_GENERAL_DATA_TWO = Nothing
            ' The period choice must agree with the other rows, since every row getter checks
            ' m_ReturnUnitPeriod on its own when called.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The first field always goes to AprOct, whichever branch runs.
                    .Value = I3_2_1_First.ToString("F0")
                End With : objInputs.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Second.ToString("F0")
                End With : objInputs.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Third.ToString("F0")
                End With : objInputs.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In monthly mode the fourth field fills JulJan. In the other branch, JulJan
                    ' is filled by I3_2_1_Second instead.
                    .Value = I3_2_1_Fourth.ToString("F0")
                End With : objInputs.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Fifth.ToString("F0")
                End With : objInputs.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The last monthly entry, SepMar, closes the six-entry sequence.
                    .Value = I3_2_1_Sixth.ToString("F0")
                End With : objInputs.Add(scrapSHEC2)
            Else 'HY
                ' Two-entry form: only I3_2_1_First and I3_2_1_Second are read.
                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_First.ToString("F0")
                End With : objInputs.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Second.ToString("F0")
                End With : objInputs.Add(scrapSHEC2)
            End If

            ' The list is converted to an array because the V6 property is typed as an array.
            Return objInputs.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                "V6.getInputs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getInputs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the entries collected before the failure, so the count can fall below six or
            ' two.
            Return objInputs.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the capital-goods row from the I3_2_2_* fields, with the same six-or-two layout and
    ''' F0 formatting as the other rows.
    ''' </summary>
    Friend Function V6_getCapitalGoods() As V6.T_GENERAL_DATA_TWO()
        Dim objCapitalGoods As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim scrapSHEC2 As V6.T_GENERAL_DATA_TWO = Nothing
            ' Reads m_ReturnUnitPeriod again here rather than receiving it from the caller, so a
            ' change between calls would alter the layout of this row only.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_First.ToString("F0")
                End With : objCapitalGoods.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Second.ToString("F0")
                End With : objCapitalGoods.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Third.ToString("F0")
                End With : objCapitalGoods.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Fourth.ToString("F0")
                End With : objCapitalGoods.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The fifth field goes to AugFeb, which only the monthly form has.
                    .Value = I3_2_2_Fifth.ToString("F0")
                End With : objCapitalGoods.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Sixth.ToString("F0")
                End With : objCapitalGoods.Add(scrapSHEC2)
            Else 'HY
                ' Non-monthly form: AprOct from I3_2_2_First.
                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_First.ToString("F0")
                End With : objCapitalGoods.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    ' The second entry of the non-monthly form is tagged JulJan, as in every row
                    ' getter in this file.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_2_Second.ToString("F0")
                End With : objCapitalGoods.Add(scrapSHEC2)
            End If
            Return objCapitalGoods.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                "V6.getCapitalGoods ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getCapitalGoods " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial result after an error. The message box labels it "V6.getCapitalGoods", so
            ' the failing row can be traced.
            Return objCapitalGoods.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the direct input services row from the I3_2_3_* fields, with the same duration order
    ''' and formatting as the rows above.
    ''' </summary>
    Friend Function V6_getDirectInputServices() As V6.T_GENERAL_DATA_TWO()
        Dim objDirectInputServRec As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim scrapSHEC2 As V6.T_GENERAL_DATA_TWO = Nothing
            ' Six entries for Monthly. Any other value, not only half-yearly, gives the two-entry
            ' form.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' With a field value of 0, the entry is written as "0", not left out, so every
                    ' slot is present in the output.
                    .Value = I3_2_3_First.ToString("F0")
                End With : objDirectInputServRec.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Second.ToString("F0")
                End With : objDirectInputServRec.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Third.ToString("F0")
                End With : objDirectInputServRec.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Fourth.ToString("F0")
                End With : objDirectInputServRec.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Fifth.ToString("F0")
                End With : objDirectInputServRec.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The final monthly entry, SepMar, from I3_2_3_Sixth.
                    .Value = I3_2_3_Sixth.ToString("F0")
                End With : objDirectInputServRec.Add(scrapSHEC2)
            Else 'HY
                ' Half-yearly style output: I3_2_3_First to AprOct and I3_2_3_Second to JulJan.
                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_First.ToString("F0")
                End With : objDirectInputServRec.Add(scrapSHEC2)

                scrapSHEC2 = New V6.T_GENERAL_DATA_TWO
                With scrapSHEC2
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_3_Second.ToString("F0")
                End With : objDirectInputServRec.Add(scrapSHEC2)
            End If
            ' The array order follows the Add calls, so reordering the blocks above changes the
            ' order of entries in the XML.
            Return objDirectInputServRec.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                "V6.getDirectInputServices ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getDirectInputServices " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever was added before the exception, matching the recovery used by the
            ' other row getters.
            Return objDirectInputServRec.ToArray
        End Try
    End Function


End Class
