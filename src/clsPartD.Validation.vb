' Checks the figures held by this class after a recalculation and records what it finds for
' display elsewhere. Validate runs ReCalculate first. It then walks the D, DA and DB rows,
' rejecting any column or total that is negative or that rounds to more than 13 digits; the Third
' to Sixth columns and several totals are checked only for monthly returns. Next it compares the
' D8 and DA6 columns one by one with copies of ServiceTaxPayableTotalRow and
' SBCessPayableTotalRow, and flags a return period that has not been chosen. Errors and warnings
' gather in two local lists, which replace ErrorMessages and WarningMessages only at the end, and
' the Boolean result says whether no error was found.
Partial Public Class clsPartD
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Returns True only when no error entries were produced; warnings never affect the result. Any
    ''' exception is caught, shown in a message box and turned into False, so callers see a failed
    ''' validation rather than an exception. Every check adds to a list instead of returning early,
    ''' so one call reports all problems at once, in the order the checks appear below.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            ''***************1. veripry dependencies *****************

            Dim lst As New List(Of clsValidateInfo)
            ' Warnings are kept apart from errors so they can be shown to the user without
            ' counting against the result, which is computed from lst alone at the end.
            Dim lstWarn As New List(Of clsValidateInfo)
            ' ReCalculate runs before any value is read, so every check below sees the values it
            ' leaves behind. Moving a check above this call would test whatever the properties
            ' held before the recalculation.
            Call ReCalculate()

            ''*************** TOTAL **********************

            If D1_First < 0 Then
                ' A value is an error as soon as it is below zero, before any rounding, so -0.3
                ' fails here even though it would round to 0. When AutoFillD1Row is on, the
                ' message adds a hint that the row can be edited only after auto filling is turned
                ' off. Otherwise IIf yields an empty string and the base message stands alone.
                lst.Add(New clsValidateInfo(Me, "D1 Row First", String.Format("Column values cannot be less than zero.") & IIf(AutoFillD1Row, " You can edit D1 row by turning off D1 row auto filling.", ""), ValidationResultType.Error))
            ElseIf Math.Round(D1_First) > 9999999999999 Then
                ' The upper bound is applied to the rounded value, so the limit is on whole
                ' digits: 9999999999999.4 rounds to 9999999999999 and passes, while
                ' 12345678901234, a 14-digit number, fails. Math.Round with no mode rounds a .5
                ' midpoint to the even neighbour, so 9999999999999.5 becomes 10000000000000 and
                ' also fails. Because the bound sits in the ElseIf, each value gets at most one of
                ' the two messages.
                lst.Add(New clsValidateInfo(Me, "D1 Row First", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillD1Row, " You can edit D1 row by turning off D1 row auto filling.", ""), ValidationResultType.Error))
            End If

            ' Same two-sided check for the Second column. First and Second are checked for every
            ' return period, unlike the columns that follow.
            If D1_Second < 0 Then
                lst.Add(New clsValidateInfo(Me, "D1 Row Second", String.Format("Column values cannot be less than zero.") & IIf(AutoFillD1Row, " You can edit D1 row by turning off D1 row auto filling.", ""), ValidationResultType.Error))
            ElseIf Math.Round(D1_Second) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "D1 Row Second", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillD1Row, " You can edit D1 row by turning off D1 row auto filling.", ""), ValidationResultType.Error))
            End If

            ' Third to Sixth columns are range-checked only when ReturnUnitPeriod is Monthly. For
            ' any other period their values are not examined here, whatever they hold.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If D1_Third < 0 Then
                    lst.Add(New clsValidateInfo(Me, "D1 Row Third", String.Format("Column values cannot be less than zero.") & IIf(AutoFillD1Row, " You can edit D1 row by turning off D1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(D1_Third) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "D1 Row Third", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillD1Row, " You can edit D1 row by turning off D1 row auto filling.", ""), ValidationResultType.Error))
                End If

                If D1_Fourth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "D1 Row Fourth", String.Format("Column values cannot be less than zero.") & IIf(AutoFillD1Row, " You can edit D1 row by turning off D1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(D1_Fourth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "D1 Row Fourth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillD1Row, " You can edit D1 row by turning off D1 row auto filling.", ""), ValidationResultType.Error))
                End If

                If D1_Fifth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "D1 Row Fifth", String.Format("Column values cannot be less than zero.") & IIf(AutoFillD1Row, " You can edit D1 row by turning off D1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(D1_Fifth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "D1 Row Fifth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillD1Row, " You can edit D1 row by turning off D1 row auto filling.", ""), ValidationResultType.Error))
                End If

                If D1_Sixth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "D1 Row Sixth", String.Format("Column values cannot be less than zero.") & IIf(AutoFillD1Row, " You can edit D1 row by turning off D1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(D1_Sixth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "D1 Row Sixth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillD1Row, " You can edit D1 row by turning off D1 row auto filling.", ""), ValidationResultType.Error))
                End If
            End If

            ' Row totals use the same negative and 13-digit bounds but never carry the auto fill
            ' hint, even for the D1 row, so editing advice appears only against the individual
            ' column entries.
            If D1_Total < 0 Then
                lst.Add(New clsValidateInfo(Me, "D1 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(D1_Total) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "D1 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            If D2_Total < 0 Then
                lst.Add(New clsValidateInfo(Me, "D2 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(D2_Total) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "D2 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            ElseIf D2_Total >= 1 Then
                ' The D2 total takes the same bounds. When it is within them and at least 1, a
                ' note is also added to lstWarn. A total of 0.5 therefore gives no note, and a
                ' negative or oversized total gives only the error, because the warning branch is
                ' the last ElseIf. The note never changes the returned value.
                lstWarn.Add(New clsValidateInfo(Me, "D2 Row Total", String.Format("PLEASE NOTE (Not an error): Total Service Tax amount shown as CENVAT credit in the Paid Section (D2 + G2) should be equal to or less than the Total CENVAT credit shown as utilized for payment of Service Tax in (I 3.1.3.1 + I 3.1.3.8)."), ValidationResultType.Warning))
            End If

            ' D3 to D7 totals are checked only for monthly returns, following the same rule as the
            ' Third to Sixth columns above.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If D3_Total < 0 Then
                    lst.Add(New clsValidateInfo(Me, "D3 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(D3_Total) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "D3 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If

                If D4_Total < 0 Then
                    lst.Add(New clsValidateInfo(Me, "D4 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(D4_Total) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "D4 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If

                If D5_Total < 0 Then
                    lst.Add(New clsValidateInfo(Me, "D5 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(D5_Total) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "D5 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If

                If D6_Total < 0 Then
                    lst.Add(New clsValidateInfo(Me, "D6 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(D6_Total) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "D6 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If

                If D7_Total < 0 Then
                    lst.Add(New clsValidateInfo(Me, "D7 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(D7_Total) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "D7 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
            End If

            ' The D8 comparison runs only when ServiceTaxPayableTotalRow is set. If it is Nothing,
            ' no D8 column is compared and no error is raised for its absence.
            If Not ServiceTaxPayableTotalRow Is Nothing Then
                ' All the column checks below read from the object returned by Copy, held in retC.
                Dim retC As clsReturnRow = ServiceTaxPayableTotalRow.Copy
                ' Columns are compared with plain inequality, with no rounding or tolerance, so a
                ' paid value of 100.4 against a payable value of 100 is an error.
                If D8_First <> retC.FirstColumn Then
                    ' Placeholder {0} takes the empty first argument and is not used by the text,
                    ' so the message draws only on {1} to {3}: the paid amount, the payable amount
                    ' and the value of Me at index enmRetCol.First. The N0 format prints whole
                    ' numbers with group separators, so in the 100.4 against 100 case both amounts
                    ' display as 100 even though the check failed.
                    Dim str As String = String.Format("Total Tax paid amount Rs.{1} (D8) is not equal to {3} Service Tax Payable amount Rs.{2} (B1.17)+(B2.17).", "", D8_First.ToString("N0"), retC.FirstColumn.ToString("N0"), Me(enmRetCol.First))
                    lst.Add(New clsValidateInfo(Me, "D8 Row First", str, ValidationResultType.Error))
                End If
                If D8_Second <> retC.SecondColumn Then
                    Dim str As String = String.Format("Total Tax paid amount Rs.{1} (D8) is not equal to {3} Service Tax Payable amount Rs.{2} (B1.17)+(B2.17).", "", D8_Second.ToString("N0"), retC.SecondColumn.ToString("N0"), Me(enmRetCol.Second))
                    lst.Add(New clsValidateInfo(Me, "D8 Row Second", str, ValidationResultType.Error))
                End If
                ' Here the Third to Sixth columns are compared for every period except HalfYearly,
                ' a different test from the Monthly-only range checks above. A period that is
                ' neither Monthly nor HalfYearly gets these equality checks without the range
                ' checks on the same columns.
                If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                    If D8_Third <> retC.ThirdColumn Then
                        Dim str As String = String.Format("Total Tax paid amount Rs.{1} (D8) is not equal to {3} Service Tax Payable amount Rs.{2} (B1.17)+(B2.17).", "", D8_Third.ToString("N0"), retC.ThirdColumn.ToString("N0"), Me(enmRetCol.Third))
                        lst.Add(New clsValidateInfo(Me, "D8 Row Third", str, ValidationResultType.Error))
                    End If
                    If D8_Fourth <> retC.FourthColumn Then
                        Dim str As String = String.Format("Total Tax paid amount Rs.{1} (D8) is not equal to {3} Service Tax Payable amount Rs.{2} (B1.17)+(B2.17).", "", D8_Fourth.ToString("N0"), retC.FourthColumn.ToString("N0"), Me(enmRetCol.Fourth))
                        lst.Add(New clsValidateInfo(Me, "D8 Row Fourth", str, ValidationResultType.Error))
                    End If
                    If D8_Fifth <> retC.FifthColumn Then
                        Dim str As String = String.Format("Total Tax paid amount Rs.{1} (D8) is not equal to {3} Service Tax Payable amount Rs.{2} (B1.17)+(B2.17).", "", D8_Fifth.ToString("N0"), retC.FifthColumn.ToString("N0"), Me(enmRetCol.Fifth))
                        lst.Add(New clsValidateInfo(Me, "D8 Row Fifth", str, ValidationResultType.Error))
                    End If
                    If D8_Sixth <> retC.SixthColumn Then
                        Dim str As String = String.Format("Total Tax paid amount Rs.{1} (D8) is not equal to {3} Service Tax Payable amount Rs.{2} (B1.17)+(B2.17).", "", D8_Sixth.ToString("N0"), retC.SixthColumn.ToString("N0"), Me(enmRetCol.Sixth))
                        lst.Add(New clsValidateInfo(Me, "D8 Row Sixth", str, ValidationResultType.Error))
                    End If
                End If
            End If

            ' The D8 total is range-checked whether or not ServiceTaxPayableTotalRow exists. It
            ' runs after the column comparisons, so its errors appear after theirs in the list.
            If D8_Total < 0 Then
                lst.Add(New clsValidateInfo(Me, "D8 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(D8_Total) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "D8 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            ' A return period still at the Select value is recorded as an error under the key
            ' "Part I 3.2 ", so Validate returns False until a period has been chosen, however
            ' valid the figures are.
            If ReturnPeriod = enmST_Return_Period.Select Then
                Dim str As String = "Critical Error: Return Period Specification not found. Open 'Return Properties' and select Return Period. Click Apply."
                lst.Add(New clsValidateInfo(Me, "Part I 3.2 ", str, ValidationResultType.Error))
            End If


            ''************** Addendum ***************

            If DA1_First < 0 Then
                ' DA1 columns follow the D1 pattern, with the hint keyed to AutoFillDA1Row. Their
                ' keys say Col rather than Row, so anything matching on these key strings must use
                ' them exactly as written.
                lst.Add(New clsValidateInfo(Me, "DA1 Col First", String.Format("Column values cannot be less than zero.") & IIf(AutoFillDA1Row, " You can edit DA1 row by turning off DA1 row auto filling.", ""), ValidationResultType.Error))
            ElseIf Math.Round(DA1_First) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "DA1 Col First", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillDA1Row, " You can edit DA1 row by turning off DA1 row auto filling.", ""), ValidationResultType.Error))
            End If

            If DA1_Second < 0 Then
                lst.Add(New clsValidateInfo(Me, "DA1 Col Second", String.Format("Column values cannot be less than zero.") & IIf(AutoFillDA1Row, " You can edit DA1 row by turning off DA1 row auto filling.", ""), ValidationResultType.Error))
            ElseIf Math.Round(DA1_Second) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "DA1 Col Second", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillDA1Row, " You can edit DA1 row by turning off DA1 row auto filling.", ""), ValidationResultType.Error))
            End If

            ' As for D1, DA1 Third to Sixth are checked only for monthly returns.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If DA1_Third < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DA1 Col Third", String.Format("Column values cannot be less than zero.") & IIf(AutoFillDA1Row, " You can edit DA1 row by turning off DA1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(DA1_Third) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DA1 Col Third", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillDA1Row, " You can edit DA1 row by turning off DA1 row auto filling.", ""), ValidationResultType.Error))
                End If

                If DA1_Fourth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DA1 Col Fourth", String.Format("Column values cannot be less than zero.") & IIf(AutoFillDA1Row, " You can edit DA1 row by turning off DA1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(DA1_Fourth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DA1 Col Fourth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillDA1Row, " You can edit DA1 row by turning off DA1 row auto filling.", ""), ValidationResultType.Error))
                End If

                If DA1_Fifth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DA1 Col Fifth", String.Format("Column values cannot be less than zero.") & IIf(AutoFillDA1Row, " You can edit DA1 row by turning off DA1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(DA1_Fifth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DA1 Col Fifth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillDA1Row, " You can edit DA1 row by turning off DA1 row auto filling.", ""), ValidationResultType.Error))
                End If

                If DA1_Sixth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DA1 Col Sixth", String.Format("Column values cannot be less than zero.") & IIf(AutoFillDA1Row, " You can edit DA1 row by turning off DA1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(DA1_Sixth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DA1 Col Sixth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillDA1Row, " You can edit DA1 row by turning off DA1 row auto filling.", ""), ValidationResultType.Error))
                End If
            End If

            ' DA1 and DA2 totals are checked for every period, without the auto fill hint.
            If DA1_Total < 0 Then
                lst.Add(New clsValidateInfo(Me, "DA1 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(DA1_Total) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "DA1 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            If DA2_Total < 0 Then
                lst.Add(New clsValidateInfo(Me, "DA2 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(DA2_Total) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "DA2 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            ' Only DA3 to DA5 totals are range-checked here. DA6 has no range check in this method
            ' and is tested only by the equality comparison further down.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If DA3_Total < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DA3 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(DA3_Total) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DA3 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If

                If DA4_Total < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DA4 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(DA4_Total) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DA4 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If

                If DA5_Total < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DA5 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(DA5_Total) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DA5 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
            End If

            '************** Swachh Bharat Cess *******************

            If DB1_First < 0 Then
                ' DB1 columns repeat the same pattern, with the hint depending on AutoFillDB1Row
                ' and keys using Col as in the DA1 block.
                lst.Add(New clsValidateInfo(Me, "DB1 Col First", String.Format("Column values cannot be less than zero.") & IIf(AutoFillDB1Row, " You can edit DB1 row by turning off DB1 row auto filling.", ""), ValidationResultType.Error))
            ElseIf Math.Round(DB1_First) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "DB1 Col First", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillDB1Row, " You can edit DB1 row by turning off DB1 row auto filling.", ""), ValidationResultType.Error))
            End If

            If DB1_Second < 0 Then
                lst.Add(New clsValidateInfo(Me, "DB1 Col Second", String.Format("Column values cannot be less than zero.") & IIf(AutoFillDB1Row, " You can edit DB1 row by turning off DB1 row auto filling.", ""), ValidationResultType.Error))
            ElseIf Math.Round(DB1_Second) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "DB1 Col Second", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillDB1Row, " You can edit DB1 row by turning off DB1 row auto filling.", ""), ValidationResultType.Error))
            End If

            ' Monthly-only, matching the D1 and DA1 column checks.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If DB1_Third < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DB1 Col Third", String.Format("Column values cannot be less than zero.") & IIf(AutoFillDB1Row, " You can edit DB1 row by turning off DB1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(DB1_Third) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DB1 Col Third", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillDB1Row, " You can edit DB1 row by turning off DB1 row auto filling.", ""), ValidationResultType.Error))
                End If

                If DB1_Fourth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DB1 Col Fourth", String.Format("Column values cannot be less than zero.") & IIf(AutoFillDB1Row, " You can edit DB1 row by turning off DB1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(DB1_Fourth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DB1 Col Fourth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillDB1Row, " You can edit DB1 row by turning off DB1 row auto filling.", ""), ValidationResultType.Error))
                End If

                If DB1_Fifth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DB1 Col Fifth", String.Format("Column values cannot be less than zero.") & IIf(AutoFillDB1Row, " You can edit DB1 row by turning off DB1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(DB1_Fifth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DB1 Col Fifth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillDB1Row, " You can edit DB1 row by turning off DB1 row auto filling.", ""), ValidationResultType.Error))
                End If

                If DB1_Sixth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DB1 Col Sixth", String.Format("Column values cannot be less than zero.") & IIf(AutoFillDB1Row, " You can edit DB1 row by turning off DB1 row auto filling.", ""), ValidationResultType.Error))
                ElseIf Math.Round(DB1_Sixth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DB1 Col Sixth", String.Format("Column values cannot exceed 13 digits positive number.") & IIf(AutoFillDB1Row, " You can edit DB1 row by turning off DB1 row auto filling.", ""), ValidationResultType.Error))
                End If
            End If

            ' DB1 and DB2 totals are range-checked for every period, again without the hint.
            If DB1_Total < 0 Then
                lst.Add(New clsValidateInfo(Me, "DB1 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(DB1_Total) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "DB1 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            If DB2_Total < 0 Then
                lst.Add(New clsValidateInfo(Me, "DB2 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(DB2_Total) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "DB2 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            ' DB3 to DB5 totals are checked only for monthly returns.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If DB3_Total < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DB3 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(DB3_Total) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DB3 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If

                If DB4_Total < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DB4 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(DB4_Total) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DB4 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If

                If DB5_Total < 0 Then
                    lst.Add(New clsValidateInfo(Me, "DB5 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(DB5_Total) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "DB5 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
            End If

            ' The DA6 comparison mirrors the D8 one, this time against SBCessPayableTotalRow, and
            ' is skipped entirely when that row is Nothing.
            If Not SBCessPayableTotalRow Is Nothing Then
                Dim retC As clsReturnRow = SBCessPayableTotalRow.Copy
                ' Again an exact inequality per column, and each mismatch adds its own error, so a
                ' monthly return can add up to six DA6 errors in one call.
                If DA6_First <> retC.FirstColumn Then
                    ' The argument order matches the D8 message: {1} paid, {2} payable, {3} the
                    ' indexer value for this column. In this wording {3} sits right after (DA6),
                    ' and {0} is again unused.
                    Dim str As String = String.Format("Total Swachh Cess paid amount Rs.{1} (DA6) {3} is not equal to Swachh Cess Payable amount Rs.{2} (B1.24) + (B2.24).", "", DA6_First.ToString("N0"), retC.FirstColumn.ToString("N0"), Me(enmRetCol.First))
                    lst.Add(New clsValidateInfo(Me, "DA6 Row First", str, ValidationResultType.Error))
                End If
                If DA6_Second <> retC.SecondColumn Then
                    Dim str As String = String.Format("Total Swachh Cess paid amount Rs.{1} (DA6) {3} is not equal to Swachh Cess Payable amount Rs.{2} (B1.24) + (B2.24).", "", DA6_Second.ToString("N0"), retC.SecondColumn.ToString("N0"), Me(enmRetCol.Second))
                    lst.Add(New clsValidateInfo(Me, "DA6 Row Second", str, ValidationResultType.Error))
                End If
                ' Same period rule as for D8: Third to Sixth are compared unless the period is
                ' HalfYearly.
                If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                    If DA6_Third <> retC.ThirdColumn Then
                        Dim str As String = String.Format("Total Swachh Cess paid amount Rs.{1} (DA6) {3} is not equal to Swachh Cess Payable amount Rs.{2} (B1.24) + (B2.24).", "", DA6_Third.ToString("N0"), retC.ThirdColumn.ToString("N0"), Me(enmRetCol.Third))
                        lst.Add(New clsValidateInfo(Me, "DA6 Row Third", str, ValidationResultType.Error))
                    End If
                    If DA6_Fourth <> retC.FourthColumn Then
                        Dim str As String = String.Format("Total Swachh Cess paid amount Rs.{1} (DA6) {3} is not equal to Swachh Cess Payable amount Rs.{2} (B1.24) + (B2.24).", "", DA6_Fourth.ToString("N0"), retC.FourthColumn.ToString("N0"), Me(enmRetCol.Fourth))
                        lst.Add(New clsValidateInfo(Me, "DA6 Row Fourth", str, ValidationResultType.Error))
                    End If
                    If DA6_Fifth <> retC.FifthColumn Then
                        Dim str As String = String.Format("Total Swachh Cess paid amount Rs.{1} (DA6) {3} is not equal to Swachh Cess Payable amount Rs.{2} (B1.24) + (B2.24).", "", DA6_Fifth.ToString("N0"), retC.FifthColumn.ToString("N0"), Me(enmRetCol.Fifth))
                        lst.Add(New clsValidateInfo(Me, "DA6 Row Fifth", str, ValidationResultType.Error))
                    End If
                    If DA6_Sixth <> retC.SixthColumn Then
                        Dim str As String = String.Format("Total Swachh Cess paid amount Rs.{1} (DA6) {3} is not equal to Swachh Cess Payable amount Rs.{2} (B1.24) + (B2.24).", "", DA6_Sixth.ToString("N0"), retC.SixthColumn.ToString("N0"), Me(enmRetCol.Sixth))
                        lst.Add(New clsValidateInfo(Me, "DA6 Row Sixth", str, ValidationResultType.Error))
                    End If
                End If
            End If

            ' The public collections are replaced only after every check has finished, so an
            ' exception partway through leaves ErrorMessages and WarningMessages holding the
            ' results of the previous call. Clearing before refilling means entries never pile up
            ' across calls.
            ErrorMessages.Clear()
            For Each er As clsValidateInfo In lst
                ErrorMessages.Add(er)
            Next
            ' Warnings are replaced the same way; a run that produces none leaves WarningMessages
            ' empty.
            WarningMessages.Clear()
            For Each er As clsValidateInfo In lstWarn
                WarningMessages.Add(er)
            Next

            ' The result depends on lst alone, so a run with only warnings still returns True.
            Validate = lst.Count <= 0

        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace and offers OK and
            ' Cancel; the button chosen is not read. The "Validate B1 " label is fixed text,
            ' whatever check was running when the exception occurred.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                    Environment.NewLine, "Validate B1 ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                ' Without a debugger, only the exception message is shown, under the same fixed
                ' label.
                MessageBox.Show("Validate B1 " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' A failure is reported as invalid. Since the lists were not touched on this path,
            ' callers cannot rely on ErrorMessages to describe this failure.
            Validate = False
        End Try
    End Function

End Class
