' Builds the period-wise payable rows for the return's XML, in two versions of the schema. Each V5
' function reads one family of B1_ amounts from the shared class state and returns them as an
' array of T_GENERAL_DATA_FIVE entries. When m_ReturnUnitPeriod is Monthly, the array has six
' period entries followed by a Total entry. For any other value, it has two period entries and a
' Total. Each function catches its own exceptions, shows a message box and returns whatever rows
' it had built by then. The V4 function builds a SERVICETAXPAYABLE by calling the many v4_get
' helpers one after another.
Imports System.Data.SqlServerCe

Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "V5"

    ''' <summary>
    ''' Returns the rows for the B1_21_ amounts. In the Monthly case it returns seven entries in the
    ''' order AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar, Total. Otherwise it returns three
    ''' entries: AprOct, JulJan, Total. The caller receives an array, never Nothing, because even
    ''' the error path converts the list.
    ''' </summary>
    Public Function V5_getSHECessPayables() As V5.T_GENERAL_DATA_FIVE()

        ' Rows are appended in the order they should appear. The catch block returns this same
        ' list, so on failure the caller gets only the rows added before the exception.
        Dim lstV5SHECessPayables As New List(Of V5.T_GENERAL_DATA_FIVE)

        Try
            ' One variable is reused for every row. Each row gets its own New object before it is
            ' filled, so the list never holds the same instance twice.
            Dim v5Payables As V5.T_GENERAL_DATA_FIVE = Nothing

            ' Only an exact Monthly value selects the six-period layout. Every other
            ' enReturnUnitPeriod value falls to the two-period branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    ' Period rows set DurationSpecified to True and DescriptionSpecified to False.
                    ' This way each entry carries a period and no description, the opposite of the
                    ' Total row.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" formats the amount with no decimal places, rounding it. For example,
                    ' 1234.6 becomes "1235" and 1234.4 becomes "1234".
                    .Value = B1_21_First.ToString("F0")
                End With
                lstV5SHECessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Second.ToString("F0")
                End With
                lstV5SHECessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Third.ToString("F0")
                End With
                lstV5SHECessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    ' In the Monthly layout the fourth amount goes to the JulJan slot. In the
                    ' other layout the second amount goes to that slot instead.
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Fourth.ToString("F0")
                End With
                lstV5SHECessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Fifth.ToString("F0")
                End With
                lstV5SHECessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Sixth.ToString("F0")
                End With
                lstV5SHECessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    ' The Total row turns the flags around. Duration is switched off and
                    ' Description is set to Total, so this entry is marked by its description
                    ' rather than by a period.
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_21_Total.ToString("F0")
                End With
                lstV5SHECessPayables.Add(v5Payables)

            Else

                ' This is the non-Monthly layout. B1_21_First fills AprOct just as in the Monthly
                ' branch. The MayNov, JunDec, AugFeb and SepMar slots are not emitted at all.
                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_First.ToString("F0")
                End With
                lstV5SHECessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    ' B1_21_Second, not B1_21_Fourth, is written to JulJan here. Swapping which
                    ' amount feeds this slot would shift the values into the wrong period.
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Second.ToString("F0")
                End With
                lstV5SHECessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_21_Total.ToString("F0")
                End With
                lstV5SHECessPayables.Add(v5Payables)

            End If

            Return lstV5SHECessPayables.ToArray

        Catch ex As Exception

            ' With a debugger attached, the box shows the message and the stack trace with OK and
            ' Cancel buttons. The choice the user makes is not read. Without a debugger, only the
            ' method tag and the message are shown.
            If Debugger.IsAttached() Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSHECessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSHECessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returning the partially filled list keeps the callers running after an error. An
            ' array shorter than seven or three rows tells them the build stopped early.
            Return lstV5SHECessPayables.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Same structure as V5_getSHECessPayables, but it reads the B1_SBCess_ amounts. In the Monthly
    ''' case that is First through Sixth and Total; otherwise First, Second and Total. The period
    ''' order and the error behaviour are identical.
    ''' </summary>
    Public Function V5_getServiceSBCessPayables() As V5.T_GENERAL_DATA_FIVE()

        Dim lstV5ServiceSBCessPayables As New List(Of V5.T_GENERAL_DATA_FIVE)

        Try
            Dim v5Payables As V5.T_GENERAL_DATA_FIVE = Nothing

            ' The layout choice depends on m_ReturnUnitPeriod at the moment of the call. Changing
            ' that field between calls to the different V5 functions would give arrays of
            ' different lengths.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_SBCess_First.ToString("F0")
                End With
                lstV5ServiceSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_SBCess_Second.ToString("F0")
                End With
                lstV5ServiceSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_SBCess_Third.ToString("F0")
                End With
                lstV5ServiceSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_SBCess_Fourth.ToString("F0")
                End With
                lstV5ServiceSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_SBCess_Fifth.ToString("F0")
                End With
                lstV5ServiceSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_SBCess_Sixth.ToString("F0")
                End With
                lstV5ServiceSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_SBCess_Total.ToString("F0")
                End With
                lstV5ServiceSBCessPayables.Add(v5Payables)

            Else

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_SBCess_First.ToString("F0")
                End With
                lstV5ServiceSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    ' In the two-period layout, B1_SBCess_Second lands in the JulJan slot.
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_SBCess_Second.ToString("F0")
                End With
                lstV5ServiceSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' The Total entry is always last in the array, after the period rows in both
                    ' layouts.
                    .Value = B1_SBCess_Total.ToString("F0")
                End With
                lstV5ServiceSBCessPayables.Add(v5Payables)

            End If

            Return lstV5ServiceSBCessPayables.ToArray

        Catch ex As Exception
            If Debugger.IsAttached() Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getServiceSBCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getServiceSBCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On an exception, the rows built so far are returned after the message box is closed.
            Return lstV5ServiceSBCessPayables.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds the same period-and-total rows from the B1_23_ amounts. The fourth monthly amount is
    ''' the member named B1_23_Forth.
    ''' </summary>
    Public Function V5_getSpcSBCessPayables() As V5.T_GENERAL_DATA_FIVE()

        Dim lstV5SpcSBCessPayables As New List(Of V5.T_GENERAL_DATA_FIVE)

        Try
            Dim v5Payables As V5.T_GENERAL_DATA_FIVE = Nothing


            ' Monthly gives seven rows and any other period gives three, matching the other V5
            ' functions.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_23_First.ToString("F0")
                End With
                lstV5SpcSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_23_Second.ToString("F0")
                End With
                lstV5SpcSBCessPayables.Add(v5Payables)


                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_23_Third.ToString("F0")
                End With
                lstV5SpcSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The member is spelled Forth here, unlike B1_21_Fourth and B1_SBCess_Fourth.
                    ' It is used as it stands.
                    .Value = B1_23_Forth.ToString("F0")
                End With
                lstV5SpcSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_23_Fifth.ToString("F0")
                End With
                lstV5SpcSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_23_Sixth.ToString("F0")
                End With
                lstV5SpcSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' B1_23_Total is copied as stored and is not recomputed from the period
                    ' amounts. A mismatch between the periods and the total passes through
                    ' unchanged.
                    .Value = B1_23_Total.ToString("F0")
                End With
                lstV5SpcSBCessPayables.Add(v5Payables)

            Else

                ' Non-Monthly layout: B1_23_First goes to AprOct and B1_23_Second goes to JulJan.
                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_23_First.ToString("F0")
                End With
                lstV5SpcSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_23_Second.ToString("F0")
                End With
                lstV5SpcSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_23_Total.ToString("F0")
                End With
                lstV5SpcSBCessPayables.Add(v5Payables)

            End If


            Return lstV5SpcSBCessPayables.ToArray

        Catch ex As Exception

            If Debugger.IsAttached() Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSpcSBCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger the message box uses the Information icon and an OK button
                ' only, even though this is an error.
                MessageBox.Show("V5.getSpcSBCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return lstV5SpcSBCessPayables.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Builds the rows from the B1_24_ amounts with the same two layouts. Its fourth monthly amount
    ''' is read from B1_24_Forth.
    ''' </summary>
    Public Function V5_getTotalSBCessPayables() As V5.T_GENERAL_DATA_FIVE()

        Dim lstV5TotalSBCessPayables As New List(Of V5.T_GENERAL_DATA_FIVE)

        Try
            Dim v5Payables As V5.T_GENERAL_DATA_FIVE = Nothing

            ' The same Monthly test as in the other three functions keeps all four arrays aligned
            ' entry by entry when the period setting is unchanged.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_24_First.ToString("F0")
                End With
                lstV5TotalSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_24_Second.ToString("F0")
                End With
                lstV5TotalSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_24_Third.ToString("F0")
                End With
                lstV5TotalSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In the Monthly layout, B1_24_Forth becomes the JulJan row.
                    .Value = B1_24_Forth.ToString("F0")
                End With
                lstV5TotalSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_24_Fifth.ToString("F0")
                End With
                lstV5TotalSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_24_Sixth.ToString("F0")
                End With
                lstV5TotalSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_24_Total.ToString("F0")
                End With
                lstV5TotalSBCessPayables.Add(v5Payables)

            Else

                ' Non-Monthly layout: two period rows from B1_24_First and B1_24_Second, then the
                ' Total row.
                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_24_First.ToString("F0")
                End With
                lstV5TotalSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_24_Second.ToString("F0")
                End With
                lstV5TotalSBCessPayables.Add(v5Payables)

                v5Payables = New V5.T_GENERAL_DATA_FIVE
                With v5Payables
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_24_Total.ToString("F0")
                End With
                lstV5TotalSBCessPayables.Add(v5Payables)


            End If

            Return lstV5TotalSBCessPayables.ToArray

        Catch ex As Exception

            If Debugger.IsAttached() Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTotalSBCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTotalSBCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows added before the failure. This can be an empty array if the first
            ' row could not be built.
            Return lstV5TotalSBCessPayables.ToArray

        End Try

    End Function

#End Region

#Region "V4"

    ''' <summary>
    ''' Assembles a V4.SERVICETAXPAYABLE by calling one v4_get helper for each field. The helpers
    ''' run in the order written: the seven GRAMTRECDMNY helpers, then the seven VALSTEXEMPT
    ''' helpers, then the eight direct fields. This method has no handler of its own, so an
    ''' exception escaping any helper reaches the caller and no object is returned.
    ''' </summary>
    Public Function v4_get_ServiceTaxPayable() As V4.SERVICETAXPAYABLE

        Dim V4_forSTPayables As New V4.SERVICETAXPAYABLE
        With V4_forSTPayables

            ' The GRAMTRECDMNY group is filled in one object initializer. GRTAXABLEVALUES comes
            ' from its own helper rather than being summed from the other six values here.
            .GRAMTRECDMNY = New V4.GRAMTRECDMNY() With {
                .SRVPROVIDEDS = v4_getServiceGrossAmount(),
                .SRVTOBEPROVIDEDS = v4_getAmountReceivedAdvance(),
                .AMTTAXPROVISORULESIXONESERVICES = v4_getAmountRule6_1Proviso(),
                .AMTTAXPROVIDEDSERVICES = v4_getAmountTaxProvidedServices(),
                .MNYEQUIVCONSRECVDOTHTHANMNYS = v4_getMoneyEquivalentNonMoneyConsideration(),
                .AMTSTPAYBLPRCS = v4_getAmountPayableUnderPartialRevCharge(),
                .GRTAXABLEVALUES = v4_getGrossTaxableAmount()
            }

            ' The VALSTEXEMPT group holds the export, exempt, pure agent, abatement and specific
            ' claimed amounts. TOTALAMOUNTCLAMDDEDUCTNS comes from its own helper rather than
            ' being added up from those values here.
            .VALSTEXEMPT = New V4.VALSTEXEMPT() With {
                .AMTRECDEXPSRVS = v4_getExportService(),
                .AMTRECDEXEMPTSRVS = v4_getExcemptService(),
                .AMTRECDPUREAGENTS = v4_getPureAgentAmount(),
                .ABTMTAMTCLAIMEDS = v4_getAbatementAmount(),
                .SPECIFICCLAMDDETAILS = v4_getSpecification(),
                .SPECIFICCLAMDAMOUNTS = v4_getSpecificClaimedAmount(),
                .TOTALAMOUNTCLAMDDEDUCTNS = v4_getTotalDeductionAmount()
            }

            ' NETTAXABLEVALUES is a separate helper call. This method does not check it against
            ' the gross and deduction groups built above.
            .NETTAXABLEVALUES = v4_getNetTaxableAmount()
            .STADVLRMRATEWISEBREAKUPS = v4_getStartwiseBreakUp()
            .STSPECRATEWISEBREAKUPS = v4_getSpecificBreakUp()
            .TAXPAYABLES = v4_getTaxPayables()
            ' LESSRDCESSPAYABLES is filled from v4_getRnDCessPayables and NETTAXPAYABLES from
            ' v4_getNetSTaxPayables. Each value is taken as that helper returns it.
            .LESSRDCESSPAYABLES = v4_getRnDCessPayables()
            .NETTAXPAYABLES = v4_getNetSTaxPayables()
            .EDCESSPAYABLES = v4_getEduCessPayables()
            ' HIGHEREDCESSPAYABLES uses the V4 helper v4_getSHECessPayables. The V5 function
            ' V5_getSHECessPayables, which reads the same B1_21_ amounts, is a different function.
            .HIGHEREDCESSPAYABLES = v4_getSHECessPayables()

        End With

        ' The caller receives the fully built object; no field is left to be filled afterwards.
        Return V4_forSTPayables

    End Function

#End Region

End Class
