' Turns amounts already stored on the class into rows for cess payable tables in a V5 return, and
' assembles the V4 service tax payable block. Each V5 method reads one family of amount fields
' (B2_21_*, B2_SBCess_*, B2_23_*, B2_24_*). It formats each amount as a whole-number string and
' wraps it in a V5.T_GENERAL_DATA_FIVE row, tagged either with a Duration period or with the Total
' description. The shared field m_ReturnUnitPeriod sets the row count: Monthly gives six period
' rows plus a total, and any other value gives two period rows plus a total. These methods only
' read the amount fields, so those fields must be filled before any of them is called.
Partial Public Class clsPartB2

#Region "High Education cess Service Tax Payables"

    ''' <summary>
    ''' Returns the rows built from the B2_21_* fields in a fixed order, with the period rows first
    ''' and the Total row last. The array holds 7 elements for Monthly and 3 otherwise. Failures are
    ''' shown in a message box instead of being thrown, so the caller gets an array back rather than
    ''' an exception.
    ''' </summary>
    Public Function V5_getSHECessPayables() As V5.T_GENERAL_DATA_FIVE()

        ' Rows are collected in insertion order, and that order becomes the order of the returned
        ' array. The catch block also returns this list, so any rows added before a failure are
        ' kept.
        Dim lstH_Cess As New List(Of V5.T_GENERAL_DATA_FIVE)
        ' This variable is reused for every row. A new instance is assigned before each With
        ' block, so filling the next row never changes an object already added to the list.
        Dim H_Cess As V5.T_GENERAL_DATA_FIVE = Nothing

        Try

            ' Monthly returns fill six Duration slots, from AprOct through SepMar. Every other
            ' value of m_ReturnUnitPeriod goes to the Else branch, which fills only AprOct and
            ' JulJan.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    ' DurationSpecified True together with DescriptionSpecified False marks this
                    ' as a period row. Under the Specified-flag convention of generated
                    ' serializable types, only the Duration is written and the Description is left
                    ' out.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 gives a fixed-point string with no decimal places, rounding the fraction
                    ' and adding no digit grouping. For example, 1234.6 becomes "1235" and 1234.4
                    ' becomes "1234".
                    .Value = B2_21_First.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Second.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Third.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    ' In this branch JulJan takes the fourth field. In the Else branch the same
                    ' JulJan slot takes the second field, so the source of the slot depends on the
                    ' period setting.
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Fourth.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Fifth.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Sixth.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                ' The Total row reverses both flags, so it is identified by its Total description
                ' and carries no period. Its value is copied from B2_21_Total rather than summed
                ' from the rows above, so it agrees with them only if that field was computed to
                ' agree.
                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_21_Total.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

            Else

                ' In the non-monthly layout, suppose First = 100, Second = 250 and Total = 350.
                ' The result is then {AprOct,"100"}, {JulJan,"250"}, {Total,"350"}, and the Third
                ' through Sixth fields are never read.
                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_First.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Second.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_21_Total.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

            End If

            ' A new array is handed back each call, so the caller never gets a reference to the
            ' internal list.
            Return lstH_Cess.ToArray

        Catch ex As Exception
            ' With a debugger attached, the dialog shows the method label, the message and the
            ' stack trace on separate lines; format slot {0} supplies the line breaks.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSHECessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, the dialog shows only the method label and the exception
                ' message, with an information icon and an OK button.
                MessageBox.Show("V5.getSHECessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The rows built so far are returned. For example, if building the MayNov row threw,
            ' only the AprOct row comes back. If nothing was added yet, the result is an empty
            ' array, not Nothing.
            Return lstH_Cess.ToArray
        End Try

    End Function


#End Region

#Region "Service - High Education cess Service Tax Payables"

    ''' <summary>
    ''' Builds the same seven-row or three-row layout from the B2_SBCess_* fields, with the same
    ''' message-box error handling. The error label names this method.
    ''' </summary>
    Public Function V5_getServiceSBCessPayables() As V5.T_GENERAL_DATA_FIVE()

        Dim lstH_Cess As New List(Of V5.T_GENERAL_DATA_FIVE)
        Dim H_Cess As V5.T_GENERAL_DATA_FIVE = Nothing

        Try

            ' The period setting is read once per call, so changing it between calls changes the
            ' row count of the next result.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Each monthly row gets its own SBCess field. The Duration order here must
                    ' stay the same as in the other V5 methods, because callers receive rows by
                    ' position.
                    .Value = B2_SBCess_First.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_Second.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_Third.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_Fourth.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_Fifth.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_Sixth.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_SBCess_Total.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

            Else

                ' Only B2_SBCess_First, B2_SBCess_Second and B2_SBCess_Total reach the output on
                ' this path. Values left in the Third through Sixth fields have no effect.
                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_First.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_Second.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                ' The non-monthly total also comes straight from its own field, B2_SBCess_Total,
                ' with no summing of the two period rows.
                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_SBCess_Total.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

            End If

            Return lstH_Cess.ToArray

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getServiceSBCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getServiceSBCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the other V5 methods, rows added before the exception are returned rather than
            ' discarded.
            Return lstH_Cess.ToArray
        End Try

    End Function


#End Region

#Region "Specified Service - High Education cess Service Tax Payables"

    ''' <summary>
    ''' Produces the same row layout from the B2_23_* fields. The fourth monthly value is read from
    ''' B2_23_Forth.
    ''' </summary>
    Public Function V5_getSpcSBCessPayables() As V5.T_GENERAL_DATA_FIVE()

        Dim lstH_Cess As New List(Of V5.T_GENERAL_DATA_FIVE)
        Dim H_Cess As V5.T_GENERAL_DATA_FIVE = Nothing

        Try

            ' The row count matches the other V5 methods: 7 for Monthly and 3 otherwise.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_First.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_Second.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_Third.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The fourth field maps to JulJan only in the monthly branch. The non-monthly
                    ' branch below puts B2_23_Second in that slot.
                    .Value = B2_23_Forth.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_Fifth.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_Sixth.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_23_Total.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

            Else

                ' Half the rows come from the same First field in both branches; AprOct is always
                ' fed from B2_23_First.
                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_First.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_Second.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                ' The total is taken from B2_23_Total as formatted, so a fraction there is rounded
                ' on its own and not from rounded period rows. For example, 100.4 + 100.4 gives
                ' period rows "100" and "100" but a total of "201".
                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_23_Total.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

            End If

            Return lstH_Cess.ToArray

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSpcSBCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSpcSBCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The result may be partial. A caller that needs all seven or three rows has to check
            ' the array length, since no exception reaches it.
            Return lstH_Cess.ToArray
        End Try

    End Function


#End Region

#Region "Total Amount of Service - High Education cess Service Tax Payables"

    ''' <summary>
    ''' Builds the same structure once more from the B2_24_* fields, including B2_24_Forth for the
    ''' JulJan slot in the monthly branch.
    ''' </summary>
    Public Function V5_getTotalSBCessPayables() As V5.T_GENERAL_DATA_FIVE()

        Dim lstH_Cess As New List(Of V5.T_GENERAL_DATA_FIVE)
        Dim H_Cess As V5.T_GENERAL_DATA_FIVE = Nothing

        Try

            ' The same setting-driven split applies: Monthly gives six period rows plus Total, and
            ' anything else gives AprOct, JulJan and Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_First.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_Second.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_Third.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_Forth.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_Fifth.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_Sixth.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_24_Total.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

            Else

                ' In the non-monthly path, First goes to AprOct and Second goes to JulJan.
                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_First.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_Second.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

                ' The last row always carries the Total description in both branches, so a reader
                ' can take the final element as the total.
                H_Cess = New V5.T_GENERAL_DATA_FIVE
                With H_Cess
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_24_Total.ToString("F0")
                End With
                lstH_Cess.Add(H_Cess)

            End If

            Return lstH_Cess.ToArray

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTotalSBCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTotalSBCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The fallback return is the same for all four V5 methods: a message box followed by
            ' whatever rows were collected.
            Return lstH_Cess.ToArray
        End Try

    End Function


#End Region

#Region "Service Tax payables "

    ''' <summary>
    ''' Builds the V4 payable structure in one expression. It has two nested groups,
    ''' GRAMTRECDMNYRECEPIENT with eight members and VALSTEXEMPTRECEPIENT with six, followed by
    ''' eight top-level properties, each filled by its own V4_get* call. HIGHEREDCESSPAYABLES is
    ''' filled by V4_getSHECessPayables, not by V5_getSHECessPayables above.
    ''' </summary>
    Public Function V4_get_ServiceTaxReceivable() As V4.SERVICETAXPAYABLERECEPIENT
        ' There is no Try block here, so an exception from any V4_get* call propagates to the
        ' caller and no partial object is returned. The initializers assign members in the order
        ' written, so the calls run top to bottom, starting with the first nested group.
        Return New V4.SERVICETAXPAYABLERECEPIENT With {
                   .GRAMTRECDMNYRECEPIENT = New V4.GRAMTRECDMNYRECEPIENT With {
                          .SRVPROVIDEDS = V4_getServiceGrossAmount(),
                          .SRVTOBEPROVIDEDS = V4_getAmountPaidAdvance(),
                          .AMTTAXPROVISORULESIXONESERVICES = V4_getAmountRule6_1Proviso(),
                          .MNYEQUIVCONSRECVDOTHTHANMNYS = V4_getMoneyEquivalentNonMoneyConsideration(),
                          .AMTCHRDRECVDNONTAXTERITRYS = V4_getNonTaxableTerritoryAmounts(),
                          .AMTCHRDRECVDNONTAXOTHRTERITRYS = V4_getOtherThanImportNonTaxable(),
                          .AMTSTPAYBLPRCS = V4_getAmountPayableUnderPartialRevCharge(),
                          .GRTAXABLEVALUES = V4_getGrossTaxableAmount()
                          },
                  .VALSTEXEMPTRECEPIENT = New V4.VALSTEXEMPTRECEPIENT With {
                          .AMTRECDEXPSRVS = V4_getExcemptService(),
                          .AMTPAIDPUREAGENTS = V4_getPureAgentAmount(),
                          .ABTMTAMTCLAIMEDS = V4_getAbatementAmount(),
                          .SPECIFICCLAMDDETAILS = V4_getSpecification(),
                          .SPECIFICCLAMDAMOUNTS = V4_getSpecificClaimedAmount(),
                          .TOTALAMOUNTCLAMDDEDUCTNS = V4_getTotalDeductionAmount()
                          },
                  .NETTAXABLEVALUES = V4_getNetTaxableAmount(),
                  .STADVLRMRATEWISEBREAKUPS = V4_getStartwiseBreakUp(),
                  .STSPECRATEWISEBREAKUPS = V4_getSpecificBreakUp(),
                  .TAXPAYABLES = V4_getTaxPayables(),
                  .LESSRDCESSPAYABLES = V4_getRnDCessPayables(),
                  .NETTAXPAYABLES = V4_getNetSTaxPayables(),
                  .EDCESSPAYABLES = V4_getEduCessPayables(),
                  .HIGHEREDCESSPAYABLES = V4_getSHECessPayables()
                  }
    End Function

#End Region

End Class
