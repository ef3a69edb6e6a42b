' Builds arrays of period-wise amount entries for serialization, reading stored numeric fields
' (the B2_27_*, B2_1_* to B2_4_* sets) and writing each as whole-number text. Each builder
' branches on m_ReturnUnitPeriod: the Monthly setting yields one entry per month-pair duration
' plus a Total entry, and any other setting yields fewer durations plus a Total.
' get_ServiceTaxReceivable_Ver3 calls the _Ver3 builders one after another and nests their arrays
' into a single recipient record. On an exception, each builder shows a message box and returns
' whatever entries it had already collected, so the caller still gets an array.
Option Strict On

Partial Public Class clsPartB2

#Region "Note 27"
    ''' <summary>
    ''' Monthly returns seven entries: AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar from
    ''' B2_27_First through B2_27_Sixth, then Total. Any other period returns three: AprOct, JulJan
    ''' and Total. Every value is formatted with "F0", fixed-point with no decimals and no group
    ''' separators, so 1234.4 is written as "1234".
    ''' </summary>
    Friend Function V6_getTotalKKCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim lst As New List(Of V6.T_GENERAL_DATA_FIVE)
        Dim result As V6.T_GENERAL_DATA_FIVE()
        Try
            ' A new object is created for each entry before it is added; assigning into one shared
            ' instance would leave every list slot pointing at the same object holding the last
            ' value.
            Dim item As V6.T_GENERAL_DATA_FIVE = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    ' Under XmlSerializer's Specified convention, a False flag stops that member
                    ' from being written. A dated entry therefore carries a Duration and no
                    ' Description.
                    .DurationSpecified = True
                    ' Keeping DescriptionSpecified False is what keeps the Description element out
                    ' of the output for the six dated entries.
                    .DescriptionSpecified = False
                    ' B2_27_First feeds AprOct in both branches, so its position does not depend
                    ' on the period setting.
                    .Value = B2_27_First.ToString("F0")
                End With
                lst.Add(item)
                item = New V6.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_27_Second.ToString("F0")
                End With
                lst.Add(item)
                item = New V6.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_27_Third.ToString("F0")
                End With
                lst.Add(item)
                item = New V6.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_27_Forth.ToString("F0")
                End With
                lst.Add(item)
                item = New V6.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_27_Fifth.ToString("F0")
                End With
                lst.Add(item)
                item = New V6.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_27_Sixth.ToString("F0")
                End With
                lst.Add(item)
                item = New V6.T_GENERAL_DATA_FIVE
                With item
                    ' The Total entry flips both flags: Duration still holds its default enum
                    ' value, but DurationSpecified False keeps it out of the output, and
                    ' Description Total marks this as the summary entry.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' B2_27_Total is copied as stored, not summed here, so it matches the dated
                    ' entries only if whoever sets the fields keeps it consistent.
                    .Value = B2_27_Total.ToString("F0")
                End With
                lst.Add(item)
            Else
                item = New V6.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_27_First.ToString("F0")
                End With
                lst.Add(item)
                item = New V6.T_GENERAL_DATA_FIVE
                With item
                    ' In this branch the second stored amount, B2_27_Second, is labelled JulJan.
                    ' In the Monthly branch the same field is labelled MayNov.
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_27_Second.ToString("F0")
                End With
                lst.Add(item)
                item = New V6.T_GENERAL_DATA_FIVE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_27_Total.ToString("F0")
                End With
                lst.Add(item)
            End If
            ' ToArray copies the list, so the returned array does not change if the list is
            ' touched later.
            result = lst.ToArray()
        Catch ex As Exception
            ' With a debugger attached, the box shows method label, message and stack trace on
            ' separate lines ({0} is the newline) with OK and Cancel buttons. Otherwise it shows
            ' label and message only. The button pressed is ignored in both cases.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.V6_getTotalKKCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                MessageBox.Show("V6.V6_getTotalKKCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            result = lst.ToArray()
        End Try
        ' result is assigned on both the normal and the exception path, so it is never returned
        ' unset.
        Return result
    End Function
#End Region 'Note 27

#Region "Service Tax Receivable Ver3"
    ''' <summary>
    ''' Assembles the recipient record by calling each builder once, in the order written, and
    ''' storing each returned array in the matching property. The four gross-amount builders in this
    ''' file catch their own exceptions, so a failure in one of them still lets the record be
    ''' completed with a shorter array for that property.
    ''' </summary>
    Public Function get_ServiceTaxReceivable_Ver3() As ST3V3.SERVICETAXPAYABLERECEPIENT
        Dim receivable As New ST3V3.SERVICETAXPAYABLERECEPIENT
        Dim grossAmount As ST3V3.GRAMTRECDMNYRECEPIENT
        Dim exemptValue As ST3V3.VALSTEXEMPTRECEPIENT
        ' Inside the nested With blocks, a leading dot refers to the innermost object (grossAmount
        ' or exemptValue). It refers to receivable again only after End With.
        With receivable
            grossAmount = New ST3V3.GRAMTRECDMNYRECEPIENT
            With grossAmount
                ' The eight gross-amount arrays are computed independently. GRTAXABLEVALUES comes
                ' from its own builder and is not derived from the seven arrays before it.
                .SRVPROVIDEDS = getServiceGrossAmount_Ver3()
                .SRVTOBEPROVIDEDS = getAmountPaidAdvance_Ver3()
                .AMTTAXPROVISORULESIXONESERVICES = getAmountRule6_1Proviso_Ver3()
                .MNYEQUIVCONSRECVDOTHTHANMNYS = getMoneyEquivalentNonMoneyConsideration_Ver3()
                .AMTCHRDRECVDNONTAXTERITRYS = getNonTaxableTerritoryAmounts_Ver3()
                .AMTCHRDRECVDNONTAXOTHRTERITRYS = getOtherThanImportNonTaxable_Ver3()
                .AMTSTPAYBLPRCS = getAmountPayableUnderPartialRevCharge_Ver3()
                .GRTAXABLEVALUES = getGrossTaxableAmount_Ver3()
            End With
            ' The gross group is attached only after all eight arrays are filled. The exempt group
            ' follows the same pattern at its own assignment below.
            .GRAMTRECDMNYRECEPIENT = grossAmount
            exemptValue = New ST3V3.VALSTEXEMPTRECEPIENT
            With exemptValue
                .AMTRECDEXPSRVS = getExcemptService_Ver3()
                .AMTPAIDPUREAGENTS = getPureAgentAmount_Ver3()
                .ABTMTAMTCLAIMEDS = getAbatementAmount_Ver3()
                .SPECIFICCLAMDDETAILS = getSpecification_Ver3()
                .SPECIFICCLAMDAMOUNTS = getSpecificClaimedAmount_Ver3()
                .TOTALAMOUNTCLAMDDEDUCTNS = getTotalDeductionAmount_Ver3()
            End With
            .VALSTEXEMPTRECEPIENT = exemptValue
            ' Net taxable values, rate-wise breakups and the tax and cess payables sit directly on
            ' the record, not in a nested group.
            .NETTAXABLEVALUES = getNetTaxableAmount_Ver3()
            .STADVLRMRATEWISEBREAKUPS = getStartwiseBreakUp_Ver3()
            .STSPECRATEWISEBREAKUPS = getSpecificBreakUp_Ver3()
            .TAXPAYABLES = getTaxPayables_Ver3()
            .LESSRDCESSPAYABLES = getRnDCessPayables_Ver3()
            .NETTAXPAYABLES = getNetSTaxPayables_Ver3()
            .EDCESSPAYABLES = getEduCessPayables_Ver3()
            .HIGHEREDCESSPAYABLES = getSHECessPayables_Ver3()
        End With
        Return receivable
    End Function

    ''' <summary>
    ''' Monthly returns four entries: JulJan, AugFeb and SepMar from B2_1_Fourth, B2_1_Fifth and
    ''' B2_1_Sixth, then Total. B2_1_First to B2_1_Third are not read. Any other period returns
    ''' JulJan from B2_1_Second plus Total.
    ''' </summary>
    Public Function getServiceGrossAmount_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim lst As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
        Dim result As ST3V3.T_GENERAL_DATA_PAYABLE()
        Try
            Dim item As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
            ' The field suffix sets the position. Fourth to Sixth line up with the last three
            ' month pairs, which is why the Monthly branch starts at JulJan.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Fourth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Fifth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Sixth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    ' As in the other builders, the Total entry is identified by Description
                    ' alone; its Duration is left unset in the output.
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_1_Total.ToString("F0")
                End With
                lst.Add(item)
            Else
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' If B2_1_Second is zero, this still emits an entry with value "0" instead of
                    ' leaving it out.
                    .Value = B2_1_Second.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_1_Total.ToString("F0")
                End With
                lst.Add(item)
            End If
            ' The Monthly branch gives a four-element array and the other branch a two-element
            ' array. Callers and the schema must accept both lengths.
            result = lst.ToArray()
        Catch ex As Exception
            ' The message box title is "eMsg" and the text is the method label followed by the
            ' exception message. There is no debugger-dependent variant here, unlike the Note 27
            ' builder.
            MessageBox.Show("getServiceGrossAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' Any entries added before the failure are returned, in the order they were added.
            result = lst.ToArray()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Same layout and field mapping as getServiceGrossAmount_Ver3, reading the B2_2_* set. Monthly
    ''' uses Fourth, Fifth, Sixth and Total; otherwise Second and Total.
    ''' </summary>
    Public Function getAmountPaidAdvance_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim lst As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
        Dim result As ST3V3.T_GENERAL_DATA_PAYABLE()
        Try
            Dim item As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The Monthly JulJan entry takes B2_2_Fourth, while the non-Monthly JulJan
                    ' entry below takes B2_2_Second.
                    .Value = B2_2_Fourth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Fifth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Sixth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' Total comes straight from B2_2_Total, with no check against the three dated
                    ' values.
                    .Value = B2_2_Total.ToString("F0")
                End With
                lst.Add(item)
            Else
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Second.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_2_Total.ToString("F0")
                End With
                lst.Add(item)
            End If
            result = lst.ToArray()
        Catch ex As Exception
            ' The message is modal, so the caller waits until the user closes it before the
            ' partial array comes back.
            MessageBox.Show("getAmountPaidAdvance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            result = lst.ToArray()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Same layout as the other gross-amount builders, reading the B2_3_* set: four entries when
    ''' Monthly, two otherwise.
    ''' </summary>
    Public Function getAmountRule6_1Proviso_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim lst As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
        Dim result As ST3V3.T_GENERAL_DATA_PAYABLE()
        Try
            Dim item As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' If B2_3_Fourth holds 99.6, "F0" rounds it to a whole number, so the output
                    ' is "100", not truncated to "99".
                    .Value = B2_3_Fourth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Fifth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Sixth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_3_Total.ToString("F0")
                End With
                lst.Add(item)
            Else
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Non-Monthly reads B2_3_Second for its only dated entry, JulJan.
                    .Value = B2_3_Second.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_3_Total.ToString("F0")
                End With
                lst.Add(item)
            End If
            result = lst.ToArray()
        Catch ex As Exception
            ' An exception here shows one message box. Building the record continues with whatever
            ' entries had been added.
            MessageBox.Show("getAmountRule6_1Proviso_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            result = lst.ToArray()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Same layout as the other gross-amount builders, reading the B2_4_* set: Fourth to Sixth plus
    ''' Total when Monthly, Second plus Total otherwise.
    ''' </summary>
    Public Function getMoneyEquivalentNonMoneyConsideration_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim lst As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)
        Dim result As ST3V3.T_GENERAL_DATA_PAYABLE()
        Try
            Dim item As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The dated entries follow a fixed order of JulJan, AugFeb, SepMar, which is
                    ' the order they appear in the returned array.
                    .Value = B2_4_Fourth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Fifth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Sixth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_4_Total.ToString("F0")
                End With
                lst.Add(item)
            Else
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' This is the only dated entry in the non-Monthly array, so the result is just
                    ' this entry followed by Total.
                    .Value = B2_4_Second.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_PAYABLE
                With item
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_4_Total.ToString("F0")
                End With
                lst.Add(item)
            End If
            result = lst.ToArray()
        Catch ex As Exception
            ' The label in this message uses a lowercase "ver3", so it does not exactly match the
            ' method name when searching logs or screenshots.
            MessageBox.Show("getMoneyEquivalentNonMoneyConsideration_ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            result = lst.ToArray()
        End Try
        ' Whether the path ran normally or through the Catch, the caller receives an array,
        ' possibly with fewer than the usual number of entries.
        Return result
    End Function
#End Region

End Class
