' Converts the Part F amount fields of the return into arrays of general-data rows for two
' schemas: V4 from the F6, F7 and F8 fields, and V6 from the F1 and F2 fields. Every method reads
' the shared m_ReturnUnitPeriod to choose between six Duration rows for Monthly and two for any
' other period, then appends a Total row taken from the matching _Total field. Amounts leave as
' whole-number strings, and no method writes to class state, so the methods can be called in any
' order. On an exception each method shows a message box and returns the rows built so far.
Partial Public Class clsPartF
    Implements ComponentModel.INotifyPropertyChanged
    'In Part F
    'In K with respect to the EXCESS PAID EARLIER, EXCESS EARLIER AMOUNT COLLECTED, 
    'REFUND OF EXCESS SERVICE TAX PAID, BOOK ADJUSTMENTS IN THE NATURE OF TRANSFERS OR BOOK ADJUSTMENT & TOTAL TAX PAID.
    ''' <summary>
    ''' Builds the excess-paid-earlier rows from the F6 fields. Monthly filers get six period rows,
    ''' AprOct through SepMar, and then a Total row. Any other return period gets AprOct and JulJan,
    ''' then a Total row. Rows come back in the order they are added, so without an exception the
    ''' Total row is always last.
    ''' </summary>
    Public Function V4_getExcessPaidEarlierAdjusts4C() As V4.T_GENERAL_DATA_ONE()
        ' The list is declared outside the Try so the Catch block can still return what was added
        ' before a failure; since it starts empty, a failure on the very first row yields a
        ' zero-length array rather than Nothing.
        Dim l_V4_T_GENERAL_DATA_ONE As New List(Of V4.T_GENERAL_DATA_ONE)
        Dim l_TGen1 As V4.T_GENERAL_DATA_ONE
        Try
            'In K, with respect to the EXCESS PAID EARLIER, EXCESS EARLIER AMOUNT COLLECTED, Amount 
            l_TGen1 = Nothing
            ' Only Monthly takes this branch; every other value of m_ReturnUnitPeriod falls into
            ' the Else branch, so an unexpected period is never rejected and quietly gets the
            ' two-period layout.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    ' Each period row sets Duration and marks it specified while marking
                    ' Description unspecified, so a row carries exactly one of the two labels; the
                    ' Total row does the reverse.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    ' "F0" formats the amount with no decimal places, rounding the fraction away,
                    ' so an amount of 1500.75 is sent as "1501" and 1500.25 as "1500".
                    .Value = F6_First.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                ' A new object is created for every row; reusing l_TGen1 without New would add the
                ' same instance again and every entry in the list would end up holding the last
                ' row's values.
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_Second.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_Third.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_Fourth.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_Fifth.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_Sixth.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    ' Duration is left at its default and only its flag is cleared, so the Total
                    ' row is identified solely by Description.Total.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    ' The total is read from F6_Total as it stands and is not recomputed from the
                    ' six period rows above, so the array reports whatever that field holds.
                    .Value = F6_Total.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
            Else
                ' The non-monthly layout has just two period rows and reads only F6_First and
                ' F6_Second; F6_Third through F6_Sixth are ignored here even if they hold amounts.
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_First.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    ' In this branch the JulJan row takes F6_Second, not F6_Fourth as in the
                    ' monthly branch, so the second stored amount always maps to the second period
                    ' row.
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F6_Second.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    .Value = F6_Total.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
            End If
            ' ToArray copies the list into a new array, so the caller can keep or change the
            ' result without touching the list.
            Return l_V4_T_GENERAL_DATA_ONE.ToArray
        Catch ex As Exception
            ' The exception is not rethrown: after the message the caller still gets the rows
            ' built so far, e.g. AprOct, MayNov and JunDec only if the JulJan row failed, and then
            ' no Total row at the end.
            MessageBox.Show("getExcessPaidEarlierAdjusts4A " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return l_V4_T_GENERAL_DATA_ONE.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the F7 book-adjustment rows with the same layout as the F6 method above: seven rows
    ''' (six periods, then Total) for Monthly and three (AprOct, JulJan, Total) otherwise.
    ''' </summary>
    Public Function V4_getBookGovtDeptAdjs() As V4.T_GENERAL_DATA_ONE()
        'In K, with respect to the BOOK TRANSFERS, Amount 
        Dim l_V4_T_GENERAL_DATA_ONE As New List(Of V4.T_GENERAL_DATA_ONE)
        Dim l_TGen1 As V4.T_GENERAL_DATA_ONE
        Try
            l_TGen1 = Nothing
            ' The period test is repeated in each method rather than shared, so a change to the
            ' period rule has to be made in every method of this class to keep the arrays
            ' consistent.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    ' The V4 methods fill the same six Duration slots in the same order, so a row
                    ' at a given index refers to the same period in the F6, F7 and F8 arrays.
                    .Value = F7_First.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F7_Second.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F7_Third.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F7_Fourth.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F7_Fifth.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F7_Sixth.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    ' As with F6, the Total row reports F7_Total directly and is not checked
                    ' against F7_First through F7_Sixth.
                    .Value = F7_Total.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
            Else
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F7_First.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                ' JulJan again takes the second field, F7_Second, so F7_Third onward are not read
                ' for non-monthly returns.
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F7_Second.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V4.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    .Value = F7_Total.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_ONE.Add(l_TGen1)
            End If
            ' The returned array has seven entries in the monthly case and three otherwise when no
            ' exception occurs.
            Return l_V4_T_GENERAL_DATA_ONE.ToArray
        Catch ex As Exception
            ' The message names the method, which is the only way to tell from the box which of
            ' the row builders failed.
            MessageBox.Show("getBookGovtDeptAdjs " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return l_V4_T_GENERAL_DATA_ONE.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Same row layout as the two V4 methods above but built from the F8 fields and typed as
    ''' T_GENERAL_DATA_THREE, whose Duration and Description enums are their own types, so each row
    ''' must use the THREE members rather than the ONE ones.
    ''' </summary>
    Public Function V4_getTotalTaxPaids() As V4.T_GENERAL_DATA_THREE()
        'In K, with respect to the TOTAL TAX PAID, Amount 
        Dim l_V4_T_GENERAL_DATA_THREE As New List(Of V4.T_GENERAL_DATA_THREE)
        Dim l_TGen3 As V4.T_GENERAL_DATA_THREE
        Try
            l_TGen3 = Nothing
            ' Monthly returns get AprOct through SepMar from F8_First through F8_Sixth, then the
            ' F8_Total row, seven entries in all.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                l_TGen3 = New V4.T_GENERAL_DATA_THREE : With l_TGen3
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F8_First.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_THREE.Add(l_TGen3)
                l_TGen3 = New V4.T_GENERAL_DATA_THREE : With l_TGen3
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F8_Second.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_THREE.Add(l_TGen3)
                l_TGen3 = New V4.T_GENERAL_DATA_THREE : With l_TGen3
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F8_Third.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_THREE.Add(l_TGen3)
                l_TGen3 = New V4.T_GENERAL_DATA_THREE : With l_TGen3
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F8_Fourth.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_THREE.Add(l_TGen3)
                l_TGen3 = New V4.T_GENERAL_DATA_THREE : With l_TGen3
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F8_Fifth.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_THREE.Add(l_TGen3)
                l_TGen3 = New V4.T_GENERAL_DATA_THREE : With l_TGen3
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F8_Sixth.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_THREE.Add(l_TGen3)
                l_TGen3 = New V4.T_GENERAL_DATA_THREE : With l_TGen3
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_THREEDescription.Total : .DescriptionSpecified = True
                    ' The Total row is built like the ones in the ONE arrays, with Duration
                    ' unflagged and Description set to the THREE enum's Total.
                    .Value = F8_Total.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_THREE.Add(l_TGen3)
            Else
                l_TGen3 = New V4.T_GENERAL_DATA_THREE : With l_TGen3
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F8_First.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_THREE.Add(l_TGen3)
                l_TGen3 = New V4.T_GENERAL_DATA_THREE : With l_TGen3
                    .Duration = V4.T_GENERAL_DATA_THREEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    ' JulJan takes F8_Second, matching the non-monthly mapping of the F6 and F7
                    ' methods.
                    .Value = F8_Second.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_THREE.Add(l_TGen3)
                l_TGen3 = New V4.T_GENERAL_DATA_THREE : With l_TGen3
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_THREEDescription.Total : .DescriptionSpecified = True
                    .Value = F8_Total.ToString("F0")
                End With : l_V4_T_GENERAL_DATA_THREE.Add(l_TGen3)
            End If
            ' An array of three rows comes back here for non-monthly returns: AprOct, JulJan,
            ' Total.
            Return l_V4_T_GENERAL_DATA_THREE.ToArray
        Catch ex As Exception
            ' The catch reports with the same plain information box as the other V4 methods,
            ' unlike the V6 methods below, which branch on the debugger.
            MessageBox.Show("getTotalTaxPaids " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return l_V4_T_GENERAL_DATA_THREE.ToArray
        End Try
    End Function
    'In Part F
    Friend Function V6_getSHECessPaidInCash() As V6.T_GENERAL_DATA_ONE()
        ' The V6 methods build V6.T_GENERAL_DATA_ONE rows, a type distinct from
        ' V4.T_GENERAL_DATA_ONE, so their results cannot be placed into the V4 arrays; Friend
        ' limits callers to this assembly.
        Dim l_V6_T_GENERAL_DATA_ONE As New List(Of V6.T_GENERAL_DATA_ONE)
        Dim l_TGen1 As V6.T_GENERAL_DATA_ONE
        Try
            'In K1, with respect to the SHE CESS PAID IN CASH, Amount 
            l_TGen1 = Nothing
            ' The same Monthly test selects the seven-row layout, fed here by F1_First through
            ' F1_Sixth plus F1_Total.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    ' F0 formatting applies as in the V4 methods, so a cess amount of 250.6 is
                    ' written as "251".
                    .Value = F1_First.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F1_Second.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F1_Third.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F1_Fourth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F1_Fifth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F1_Sixth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    ' F1_Total is used as stored and not summed from the six rows above.
                    .Value = F1_Total.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
            Else
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F1_First.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    ' For non-monthly returns JulJan takes F1_Second, so only F1_First, F1_Second
                    ' and F1_Total reach the array.
                    .Value = F1_Second.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    .Value = F1_Total.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
            End If
            Return l_V6_T_GENERAL_DATA_ONE.ToArray
        Catch ex As Exception
            ' With a debugger attached the box adds the stack trace, with {0} supplying
            ' Environment.NewLine between the parts; the OK or Cancel choice is ignored because
            ' the method returns the partial rows either way.
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSHECessPaidInCash ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger only the method name and message are shown, as an
                ' informational box with one OK button.
                MessageBox.Show("V6.getSHECessPaidInCash " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' As in the V4 methods, the rows added before the failure are returned and no Total
            ' row is guaranteed.
            Return l_V6_T_GENERAL_DATA_ONE.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the F2 rows for the cess paid by credit with the same layout as
    ''' V6_getSHECessPaidInCash: seven rows for Monthly, three otherwise.
    ''' </summary>
    Friend Function V6_getSHECessPaidByCenvatCredit() As V6.T_GENERAL_DATA_ONE()
        'In K2, with respect to the SHE CESS PAID BY CENVAT CREDIT, Amount 
        Dim l_V6_T_GENERAL_DATA_ONE As New List(Of V6.T_GENERAL_DATA_ONE)
        Dim l_TGen1 As V6.T_GENERAL_DATA_ONE
        Try
            l_TGen1 = Nothing
            ' Only Monthly selects the six-period layout; any other period value takes the two-row
            ' branch with no error.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F2_First.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F2_Second.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F2_Third.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F2_Fourth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F2_Fifth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F2_Sixth.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    ' The Total row again reports F2_Total as stored, with Duration unflagged so
                    ' only Description identifies it.
                    .Value = F2_Total.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
            Else
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = F2_First.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    ' JulJan takes F2_Second here, so F2_Third through F2_Sixth are ignored for
                    ' non-monthly returns.
                    .Value = F2_Second.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
                l_TGen1 = New V6.T_GENERAL_DATA_ONE : With l_TGen1
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total : .DescriptionSpecified = True
                    .Value = F2_Total.ToString("F0")
                End With : l_V6_T_GENERAL_DATA_ONE.Add(l_TGen1)
            End If
            ' A complete run returns seven entries for Monthly and three otherwise, with Total
            ' last.
            Return l_V6_T_GENERAL_DATA_ONE.ToArray
        Catch ex As Exception
            If (Debugger.IsAttached) Then
                ' The debug message carries the stack trace for this method in the same format as
                ' the cash method's handler.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSHECessPaidByCenvatCredit ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSHECessPaidByCenvatCredit " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' Returns the rows built before the exception, possibly an empty array if the first
            ' row failed.
            Return l_V6_T_GENERAL_DATA_ONE.ToArray
        End Try
    End Function
End Class
