' Recomputes the derived figures of clsPartB2 from its own per-period input properties and from
' the per-period amounts held by AdvaloremValueHolder and SpecificValueHolder, then raises
' Recalculated. ReturnUnitPeriod picks the layout: HalfYearly fills two period columns (First,
' Second), and every other value fills six (First through Sixth); each row then gets a Total that
' sums its columns. Within a column the order of steps matters, because B2_8, B2_14, B2_19, B2_24
' and B2_27 read values set earlier in the same pass. IsBusyInCalculating makes a call that
' arrives during a pass return at once. A pending IsPendingAdvaloremCalculation request is served
' by AdvaloremReCalculate when the pass ends, whether it succeeded or failed.
Option Strict Off

Imports System.ComponentModel
Imports System.Data.SqlServerCe
Imports System.IO

Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Recalculate
    ''' </summary>
    Public Sub ReCalculate()

        ' A call made while a pass is already under way does nothing, so it neither recalculates
        ' nor raises Recalculated; the caller gets no signal that its request was skipped.
        If IsBusyInCalculating Then Exit Sub

        ' Set before any property is assigned, so any call back into ReCalculate made during the
        ' pass stops at the check above instead of starting a nested pass.
        IsBusyInCalculating = True

        Try

            ' In the HalfYearly layout only the First and Second columns are computed, and every
            ' Total sums only those two; Third through Sixth are neither read nor written in this
            ' branch, even if they hold values.
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then

                ' When IsProviderPartialReverseCharge is False, B2_7 is forced to zero in both
                ' columns before B2_8 reads it; when True, the values already held are kept.
                ' Zeroing B2_7_Total here has no lasting effect because the totals step below
                ' recomputes it from the columns.
                If Not IsProviderPartialReverseCharge Then
                    'B2_7
                    B2_7_First = 0
                    B2_7_Second = 0
                    B2_7_Total = 0
                End If

                ' B2_8 is the sum of rows B2_1 through B2_7 and must come after the B2_7 reset.
                ' Example: 100, 0, 0, 0, 0, 0 and 50 give 150.
                B2_8_First = B2_1_First + B2_2_First + B2_3_First + B2_4_First + B2_5_First + B2_6_First + B2_7_First

                B2_13_First = B2_9_First + B2_10_First + B2_11_First + B2_12_First

                ' B2_14 is B2_8 less B2_13 and is not clamped, so it can go negative. Example:
                ' B2_8 of 150 and B2_13 of 40 (B2_9..B2_12 summed) give 110; a B2_13 of 200 gives
                ' -50.
                B2_14_First = B2_8_First - B2_13_First

                ' When AutoCalcSTPayable is off, B2_17_First is left untouched and keeps whatever
                ' value it already held; each AutoCalc flag below works the same way for its own
                ' rows. AwayFromZero sends halves outward: 10.5 becomes 11 and -10.5 becomes -11,
                ' where the default mode would give 10 and -10.
                If AutoCalcSTPayable Then
                    B2_17_First = Math.Round(AdvaloremValueHolder.STPaybleFirst + SpecificValueHolder.SpecificTotalFirst, MidpointRounding.AwayFromZero)
                End If

                ' NotLargeTaxPayer clears B2_18 before B2_19 and the B2_20 and B2_21 deductions
                ' read it; otherwise B2_18 keeps its current value.
                If NotLargeTaxPayer Then
                    B2_18_First = 0
                End If

                ' B2_19 has no floor. Example: B2_17 of 500 and B2_18 of 200 give 300, and B2_18
                ' of 600 gives -100.
                B2_19_First = B2_17_First - B2_18_First



                ' B2_20 is the rounded sum of the two holder amounts. For any FinancialYear other
                ' than the one compared below, 2 percent of B2_18 is then taken off, and the
                ' result is clamped. Example: holder sum 30 and B2_18 of 1000 give 30 - 20 = 10;
                ' B2_18 of 2000 gives -10, which the clamp turns into 0.
                If AutoCalcEduCessPayable Then
                    B2_20_First = Math.Round(AdvaloremValueHolder.EdCessRateFirst + SpecificValueHolder.EdCessAmountFirst, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        ' This Math.Round has no MidpointRounding argument, so halves go to the
                        ' nearest even value (2.5 to 2, 3.5 to 4), unlike the AwayFromZero
                        ' rounding of the first term. Multiplying by 0.01 makes the product a
                        ' Double.
                        B2_20_First = B2_20_First - Math.Round(B2_18_First * 2D * 0.01)
                    End If
                    ' Any value below 1, whether zero or made negative by the deduction, becomes
                    ' 0, so B2_20 is never negative after an automatic pass.
                    If B2_20_First < 1 Then B2_20_First = 0
                End If

                ' Same pattern as B2_20, but the deduction is 1 percent of B2_18. Example: holder
                ' sum 30 and B2_18 of 1000 give 30 - 10 = 20.
                If AutoCalcSHECPayable Then
                    B2_21_First = Math.Round(AdvaloremValueHolder.SHECRateFirst + SpecificValueHolder.SHECAmountFirst, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B2_21_First = B2_21_First - Math.Round(B2_18_First * 1D * 0.01)
                    End If
                    If B2_21_First < 1 Then B2_21_First = 0
                End If


                ' B2_SBCess and B2_23 are each rounded from a single holder amount and clamped
                ' separately. Example: 12.5 becomes 13 and 7 stays 7.
                If AutoCalcSBCessPayable Then
                    B2_SBCess_First = Math.Round(AdvaloremValueHolder.SBCRateFirst, MidpointRounding.AwayFromZero)
                    If B2_SBCess_First < 1 Then B2_SBCess_First = 0
                    B2_23_First = Math.Round(SpecificValueHolder.SBCessAmountFirst, MidpointRounding.AwayFromZero)
                    If B2_23_First < 1 Then B2_23_First = 0
                End If


                ' Summed whether or not AutoCalcSBCessPayable is on, so B2_24 always matches
                ' whatever the two parts hold. With the example above it is 20.
                B2_24_First = B2_SBCess_First + B2_23_First


                ' B2_25 and B2_26 are each rounded from one holder amount, with no deduction tied
                ' to B2_18.
                If AutoCalcKrishiKalyanPayable Then

                    B2_25_First = Math.Round(AdvaloremValueHolder.KrishiKalyanRateFirst, MidpointRounding.AwayFromZero)
                    If m_B2_25_First < 1 Then B2_25_First = 0
                    B2_26_First = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountFirst, MidpointRounding.AwayFromZero)
                    If m_B2_26_First < 1 Then B2_26_First = 0

                End If

                ' Like B2_24, recomputed on every pass from its two parts, whatever the flag.
                B2_27_First = B2_25_First + B2_26_First

                ' The Second column repeats the First column's steps with the Second-suffixed
                ' inputs and holder amounts; no value passes between columns.
                B2_8_Second = B2_1_Second + B2_2_Second + B2_3_Second + B2_4_Second + B2_5_Second + B2_6_Second + B2_7_Second

                B2_13_Second = B2_9_Second + B2_10_Second + B2_11_Second + B2_12_Second

                B2_14_Second = B2_8_Second - B2_13_Second

                If AutoCalcSTPayable Then
                    B2_17_Second = Math.Round(AdvaloremValueHolder.STPaybleSecond + SpecificValueHolder.SpecificTotalSecond, MidpointRounding.AwayFromZero)
                End If

                If NotLargeTaxPayer Then
                    B2_18_Second = 0
                End If

                B2_19_Second = B2_17_Second - B2_18_Second

                If AutoCalcEduCessPayable Then
                    B2_20_Second = Math.Round(AdvaloremValueHolder.EdCessRateSecond + SpecificValueHolder.EdCessAmountSecond, MidpointRounding.AwayFromZero)

                    If FinancialYear <> "2015-2016" Then
                        B2_20_Second = B2_20_Second - Math.Round(B2_18_Second * 2D * 0.01)
                    End If
                    If B2_20_Second < 1 Then B2_20_Second = 0
                End If

                If AutoCalcSHECPayable Then
                    B2_21_Second = Math.Round(AdvaloremValueHolder.SHECRateSecond + SpecificValueHolder.SHECAmountSecond, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B2_21_Second = B2_21_Second - Math.Round(B2_18_Second * 1D * 0.01)
                    End If
                    If B2_21_Second < 1 Then B2_21_Second = 0
                End If


                If AutoCalcSBCessPayable Then
                    B2_SBCess_Second = Math.Round(AdvaloremValueHolder.SBCRateSecond, MidpointRounding.AwayFromZero)
                    If B2_SBCess_Second < 1 Then B2_SBCess_Second = 0
                    B2_23_Second = Math.Round(SpecificValueHolder.SBCessAmountSecond, MidpointRounding.AwayFromZero)
                    If B2_23_Second < 1 Then B2_23_Second = 0
                End If

                B2_24_Second = B2_SBCess_Second + B2_23_Second


                If AutoCalcKrishiKalyanPayable Then

                    B2_25_Second = Math.Round(AdvaloremValueHolder.KrishiKalyanRateSecond, MidpointRounding.AwayFromZero)
                    If m_B2_25_Second < 1 Then B2_25_Second = 0
                    B2_26_Second = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountSecond, MidpointRounding.AwayFromZero)
                    If m_B2_26_Second < 1 Then B2_26_Second = 0
                End If

                B2_27_Second = B2_25_Second + B2_26_Second

                ' Each row's Total is the sum of its two columns. Derived rows are totalled the
                ' same way as input rows, not recomputed from other totals.
                B2_1_Total = B2_1_First + B2_1_Second


                B2_2_Total = B2_2_First + B2_2_Second


                B2_3_Total = B2_3_First + B2_3_Second


                B2_4_Total = B2_4_First + B2_4_Second


                B2_5_Total = B2_5_First + B2_5_Second


                B2_6_Total = B2_6_First + B2_6_Second


                B2_7_Total = B2_7_First + B2_7_Second


                B2_11_Total = B2_11_First + B2_11_Second

                ' Summing the per-column B2_13 gives the same result as summing the B2_9 to B2_12
                ' totals, and B2_14_Total likewise equals B2_8_Total minus B2_13_Total.
                B2_13_Total = B2_13_First + B2_13_Second

                B2_9_Total = B2_9_First + B2_9_Second

                B2_10_Total = B2_10_First + B2_10_Second

                B2_12_Total = B2_12_First + B2_12_Second


                B2_14_Total = B2_14_First + B2_14_Second

                B2_8_Total = B2_8_First + B2_8_Second

                ' B2_19_Total equals B2_17_Total minus B2_18_Total by the same arithmetic.
                B2_17_Total = B2_17_First + B2_17_Second

                B2_18_Total = B2_18_First + B2_18_Second

                B2_19_Total = B2_19_First + B2_19_Second

                ' B2_20_Total adds the already clamped columns, so it is not the deduction applied
                ' to the totals. Example: columns of 10 and -5 clamped to 0 total 10, not 5.
                ' B2_21_Total behaves the same way.
                B2_20_Total = B2_20_First + B2_20_Second

                B2_21_Total = B2_21_First + B2_21_Second

                B2_SBCess_Total = B2_SBCess_First + B2_SBCess_Second

                B2_23_Total = B2_23_First + B2_23_Second

                B2_24_Total = B2_24_First + B2_24_Second


                B2_25_Total = B2_25_First + B2_25_Second

                B2_26_Total = B2_26_First + B2_26_Second

                B2_27_Total = B2_27_First + B2_27_Second

            Else

                ' The six-column layout starts with the same B2_7 reset, now applied to all six
                ' columns.
                If Not IsProviderPartialReverseCharge Then
                    'B2_7
                    B2_7_First = 0
                    B2_7_Second = 0
                    B2_7_Third = 0
                    B2_7_Fourth = 0
                    B2_7_Fifth = 0
                    B2_7_Sixth = 0
                    B2_7_Total = 0
                End If

                ' The First column follows exactly the same sequence as in the HalfYearly branch.
                B2_8_First = B2_1_First + B2_2_First + B2_3_First + B2_4_First + B2_5_First + B2_6_First + B2_7_First

                B2_13_First = B2_9_First + B2_10_First + B2_11_First + B2_12_First

                B2_14_First = B2_8_First - B2_13_First

                If AutoCalcSTPayable Then
                    B2_17_First = Math.Round(AdvaloremValueHolder.STPaybleFirst + SpecificValueHolder.SpecificTotalFirst, MidpointRounding.AwayFromZero)
                End If

                If NotLargeTaxPayer Then
                    B2_18_First = 0
                End If

                B2_19_First = B2_17_First - B2_18_First



                If AutoCalcEduCessPayable Then
                    B2_20_First = Math.Round(AdvaloremValueHolder.EdCessRateFirst + SpecificValueHolder.EdCessAmountFirst, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B2_20_First = B2_20_First - Math.Round(B2_18_First * 2D * 0.01)
                    End If
                    If B2_20_First < 1 Then B2_20_First = 0
                End If

                If AutoCalcSHECPayable Then
                    B2_21_First = Math.Round(AdvaloremValueHolder.SHECRateFirst + SpecificValueHolder.SHECAmountFirst, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B2_21_First = B2_21_First - Math.Round(B2_18_First * 1D * 0.01)
                    End If
                    If B2_21_First < 1 Then B2_21_First = 0
                End If


                If AutoCalcSBCessPayable Then
                    B2_SBCess_First = Math.Round(AdvaloremValueHolder.SBCRateFirst, MidpointRounding.AwayFromZero)
                    If B2_SBCess_First < 1 Then B2_SBCess_First = 0
                    B2_23_First = Math.Round(SpecificValueHolder.SBCessAmountFirst, MidpointRounding.AwayFromZero)
                    If B2_23_First < 1 Then B2_23_First = 0
                End If


                B2_24_First = B2_SBCess_First + B2_23_First


                If AutoCalcKrishiKalyanPayable Then

                    B2_25_First = Math.Round(AdvaloremValueHolder.KrishiKalyanRateFirst, MidpointRounding.AwayFromZero)
                    If m_B2_25_First < 1 Then B2_25_First = 0
                    B2_26_First = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountFirst, MidpointRounding.AwayFromZero)
                    If m_B2_26_First < 1 Then B2_26_First = 0

                End If

                B2_27_First = B2_25_First + B2_26_First

                ' Second column, same sequence with the Second-suffixed members.
                B2_8_Second = B2_1_Second + B2_2_Second + B2_3_Second + B2_4_Second + B2_5_Second + B2_6_Second + B2_7_Second

                B2_13_Second = B2_9_Second + B2_10_Second + B2_11_Second + B2_12_Second

                B2_14_Second = B2_8_Second - B2_13_Second

                If AutoCalcSTPayable Then
                    B2_17_Second = Math.Round(AdvaloremValueHolder.STPaybleSecond + SpecificValueHolder.SpecificTotalSecond, MidpointRounding.AwayFromZero)
                End If

                If NotLargeTaxPayer Then
                    B2_18_Second = 0
                End If

                B2_19_Second = B2_17_Second - B2_18_Second

                If AutoCalcEduCessPayable Then
                    B2_20_Second = Math.Round(AdvaloremValueHolder.EdCessRateSecond + SpecificValueHolder.EdCessAmountSecond, MidpointRounding.AwayFromZero)

                    If FinancialYear <> "2015-2016" Then
                        B2_20_Second = B2_20_Second - Math.Round(B2_18_Second * 2D * 0.01)
                    End If
                    If B2_20_Second < 1 Then B2_20_Second = 0
                End If

                If AutoCalcSHECPayable Then
                    B2_21_Second = Math.Round(AdvaloremValueHolder.SHECRateSecond + SpecificValueHolder.SHECAmountSecond, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B2_21_Second = B2_21_Second - Math.Round(B2_18_Second * 1D * 0.01)
                    End If
                    If B2_21_Second < 1 Then B2_21_Second = 0
                End If


                If AutoCalcSBCessPayable Then
                    B2_SBCess_Second = Math.Round(AdvaloremValueHolder.SBCRateSecond, MidpointRounding.AwayFromZero)
                    If B2_SBCess_Second < 1 Then B2_SBCess_Second = 0
                    B2_23_Second = Math.Round(SpecificValueHolder.SBCessAmountSecond, MidpointRounding.AwayFromZero)
                    If B2_23_Second < 1 Then B2_23_Second = 0
                End If

                B2_24_Second = B2_SBCess_Second + B2_23_Second

                If AutoCalcKrishiKalyanPayable Then

                    B2_25_Second = Math.Round(AdvaloremValueHolder.KrishiKalyanRateSecond, MidpointRounding.AwayFromZero)
                    If m_B2_25_Second < 1 Then B2_25_Second = 0
                    B2_26_Second = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountSecond, MidpointRounding.AwayFromZero)
                    If m_B2_26_Second < 1 Then B2_26_Second = 0
                End If

                B2_27_Second = B2_25_Second + B2_26_Second



                ' Third column, same sequence with the Third-suffixed inputs and holder amounts.
                B2_8_Third = B2_1_Third + B2_2_Third + B2_3_Third + B2_4_Third + B2_5_Third + B2_6_Third + B2_7_Third

                B2_13_Third = B2_9_Third + B2_10_Third + B2_11_Third + B2_12_Third

                B2_14_Third = B2_8_Third - B2_13_Third

                If AutoCalcSTPayable Then
                    B2_17_Third = Math.Round(AdvaloremValueHolder.STPaybleThird + SpecificValueHolder.SpecificTotalThird, MidpointRounding.AwayFromZero)
                End If

                If NotLargeTaxPayer Then
                    B2_18_Third = 0
                End If

                B2_19_Third = B2_17_Third - B2_18_Third

                If AutoCalcEduCessPayable Then
                    B2_20_Third = Math.Round(AdvaloremValueHolder.EdCessRateThird + SpecificValueHolder.EdCessAmountThird, MidpointRounding.AwayFromZero)

                    If FinancialYear <> "2015-2016" Then
                        B2_20_Third = B2_20_Third - Math.Round(B2_18_Third * 2D * 0.01)
                    End If
                    If B2_20_Third < 1 Then B2_20_Third = 0
                End If


                If AutoCalcSHECPayable Then
                    B2_21_Third = Math.Round(AdvaloremValueHolder.SHECRateThird + SpecificValueHolder.SHECAmountThird, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B2_21_Third = B2_21_Third - Math.Round(B2_18_Third * 1D * 0.01)
                    End If
                    If B2_21_Third < 1 Then B2_21_Third = 0

                End If

                If AutoCalcSBCessPayable Then
                    B2_SBCess_Third = Math.Round(AdvaloremValueHolder.SBCRateThird, MidpointRounding.AwayFromZero)
                    If B2_SBCess_Third < 1 Then B2_SBCess_Third = 0
                    B2_23_Third = Math.Round(SpecificValueHolder.SBCessAmountThird, MidpointRounding.AwayFromZero)
                    If B2_23_Third < 1 Then B2_23_Third = 0
                End If

                B2_24_Third = B2_SBCess_Third + B2_23_Third

                If AutoCalcKrishiKalyanPayable Then

                    B2_25_Third = Math.Round(AdvaloremValueHolder.KrishiKalyanRateThird, MidpointRounding.AwayFromZero)
                    If m_B2_25_Third < 1 Then B2_25_Third = 0
                    B2_26_Third = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountThird, MidpointRounding.AwayFromZero)
                    If m_B2_26_Third < 1 Then B2_26_Third = 0
                End If

                B2_27_Third = B2_25_Third + B2_26_Third


                ' Fourth column. Rows B2_8 to B2_21 and B2_SBCess use the Fourth spelling, while
                ' B2_23 to B2_27 use Forth, as do their terms in the Total lines below. A rename
                ' has to change both places.
                B2_8_Fourth = B2_1_Fourth + B2_2_Fourth + B2_3_Fourth + B2_4_Fourth + B2_5_Fourth + B2_6_Fourth + B2_7_Fourth

                B2_13_Fourth = B2_9_Fourth + B2_10_Fourth + B2_11_Fourth + B2_12_Fourth

                B2_14_Fourth = B2_8_Fourth - B2_13_Fourth

                If AutoCalcSTPayable Then
                    B2_17_Fourth = Math.Round(AdvaloremValueHolder.STPaybleFourth + SpecificValueHolder.SpecificTotalFourth, MidpointRounding.AwayFromZero)
                End If

                If NotLargeTaxPayer Then
                    B2_18_Fourth = 0
                End If

                B2_19_Fourth = B2_17_Fourth - B2_18_Fourth

                If AutoCalcEduCessPayable Then
                    B2_20_Fourth = Math.Round(AdvaloremValueHolder.EdCessRateFourth + SpecificValueHolder.EdCessAmountFourth, MidpointRounding.AwayFromZero)

                    If FinancialYear <> "2015-2016" Then
                        B2_20_Fourth = B2_20_Fourth - Math.Round(B2_18_Fourth * 2D * 0.01)
                    End If
                    If B2_20_Fourth < 1 Then B2_20_Fourth = 0

                End If


                If AutoCalcSHECPayable Then
                    B2_21_Fourth = Math.Round(AdvaloremValueHolder.SHECRateFourth + SpecificValueHolder.SHECAmountFourth, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B2_21_Fourth = B2_21_Fourth - Math.Round(B2_18_Fourth * 1D * 0.01)
                    End If
                    If B2_21_Fourth < 1 Then B2_21_Fourth = 0

                End If

                If AutoCalcSBCessPayable Then
                    B2_SBCess_Fourth = Math.Round(AdvaloremValueHolder.SBCRateFourth, MidpointRounding.AwayFromZero)
                    If B2_SBCess_Fourth < 1 Then B2_SBCess_Fourth = 0
                    B2_23_Forth = Math.Round(SpecificValueHolder.SBCessAmountFourth, MidpointRounding.AwayFromZero)
                    If B2_23_Forth < 1 Then B2_23_Forth = 0

                End If

                B2_24_Forth = B2_SBCess_Fourth + B2_23_Forth

                If AutoCalcKrishiKalyanPayable Then

                    B2_25_Forth = Math.Round(AdvaloremValueHolder.KrishiKalyanRateFourth, MidpointRounding.AwayFromZero)
                    If m_B2_25_Forth < 1 Then B2_25_Forth = 0
                    B2_26_Forth = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountFourth, MidpointRounding.AwayFromZero)
                    If m_B2_26_Forth < 1 Then B2_26_Forth = 0

                End If


                B2_27_Forth = B2_25_Forth + B2_26_Forth

                ' Fifth column, same sequence with the Fifth-suffixed members.
                B2_8_Fifth = B2_1_Fifth + B2_2_Fifth + B2_3_Fifth + B2_4_Fifth + B2_5_Fifth + B2_6_Fifth + B2_7_Fifth

                B2_13_Fifth = B2_9_Fifth + B2_10_Fifth + B2_11_Fifth + B2_12_Fifth

                B2_14_Fifth = B2_8_Fifth - B2_13_Fifth

                If AutoCalcSTPayable Then
                    B2_17_Fifth = Math.Round(AdvaloremValueHolder.STPaybleFifth + SpecificValueHolder.SpecificTotalFifth, MidpointRounding.AwayFromZero)
                End If

                If NotLargeTaxPayer Then
                    B2_18_Fifth = 0
                End If

                B2_19_Fifth = B2_17_Fifth - B2_18_Fifth

                If AutoCalcEduCessPayable Then
                    B2_20_Fifth = Math.Round(AdvaloremValueHolder.EdCessRateFifth + SpecificValueHolder.EdCessAmountFifth, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B2_20_Fifth = B2_20_Fifth - Math.Round(B2_18_Fifth * 2D * 0.01)
                    End If
                    If B2_20_Fifth < 1 Then B2_20_Fifth = 0
                End If

                If AutoCalcSHECPayable Then
                    B2_21_Fifth = Math.Round(AdvaloremValueHolder.SHECRateFifth + SpecificValueHolder.SHECAmountFifth, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B2_21_Fifth = B2_21_Fifth - Math.Round(B2_18_Fifth * 1D * 0.01)
                    End If
                    If B2_21_Fifth < 1 Then B2_21_Fifth = 0

                End If

                If AutoCalcSBCessPayable Then
                    B2_SBCess_Fifth = Math.Round(AdvaloremValueHolder.SBCRateFifth, MidpointRounding.AwayFromZero)
                    If B2_SBCess_Fifth < 1 Then B2_SBCess_Fifth = 0
                    B2_23_Fifth = Math.Round(SpecificValueHolder.SBCessAmountFifth, MidpointRounding.AwayFromZero)
                    If B2_23_Fifth < 1 Then B2_23_Fifth = 0
                End If

                B2_24_Fifth = B2_SBCess_Fifth + B2_23_Fifth

                If AutoCalcKrishiKalyanPayable Then

                    B2_25_Fifth = Math.Round(AdvaloremValueHolder.KrishiKalyanRateFifth, MidpointRounding.AwayFromZero)
                    If m_B2_25_Fifth < 1 Then B2_25_Fifth = 0
                    B2_26_Fifth = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountFifth, MidpointRounding.AwayFromZero)
                    If m_B2_26_Fifth < 1 Then B2_26_Fifth = 0
                End If

                B2_27_Fifth = B2_25_Fifth + B2_26_Fifth



                ' Sixth column, same sequence with the Sixth-suffixed members.
                B2_8_Sixth = B2_1_Sixth + B2_2_Sixth + B2_3_Sixth + B2_4_Sixth + B2_5_Sixth + B2_6_Sixth + B2_7_Sixth

                B2_13_Sixth = B2_9_Sixth + B2_10_Sixth + B2_11_Sixth + B2_12_Sixth

                B2_14_Sixth = B2_8_Sixth - B2_13_Sixth

                If AutoCalcSTPayable Then
                    B2_17_Sixth = Math.Round(AdvaloremValueHolder.STPaybleSixth + SpecificValueHolder.SpecificTotalSixth, MidpointRounding.AwayFromZero)
                End If

                If NotLargeTaxPayer Then
                    B2_18_Sixth = 0
                End If

                B2_19_Sixth = B2_17_Sixth - B2_18_Sixth

                If AutoCalcEduCessPayable Then
                    B2_20_Sixth = Math.Round(AdvaloremValueHolder.EdCessRateSixth + SpecificValueHolder.EdCessAmountSixth, MidpointRounding.AwayFromZero)

                    If FinancialYear <> "2015-2016" Then
                        B2_20_Sixth = B2_20_Sixth - Math.Round(B2_18_Sixth * 2D * 0.01)
                    End If
                    If B2_20_Sixth < 1 Then B2_20_Sixth = 0

                End If


                If AutoCalcSHECPayable Then
                    B2_21_Sixth = Math.Round(AdvaloremValueHolder.SHECRateSixth + SpecificValueHolder.SHECAmountSixth, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B2_21_Sixth = B2_21_Sixth - Math.Round(B2_18_Sixth * 1D * 0.01)
                    End If
                    If B2_21_Sixth < 1 Then B2_21_Sixth = 0

                End If

                If AutoCalcSBCessPayable Then
                    B2_SBCess_Sixth = Math.Round(AdvaloremValueHolder.SBCRateSixth, MidpointRounding.AwayFromZero)
                    If B2_SBCess_Sixth < 1 Then B2_SBCess_Sixth = 0
                    B2_23_Sixth = Math.Round(SpecificValueHolder.SBCessAmountSixth, MidpointRounding.AwayFromZero)
                    If B2_23_Sixth < 1 Then B2_23_Sixth = 0

                End If

                B2_24_Sixth = B2_SBCess_Sixth + B2_23_Sixth

                If AutoCalcKrishiKalyanPayable Then

                    B2_25_Sixth = Math.Round(AdvaloremValueHolder.KrishiKalyanRateSixth, MidpointRounding.AwayFromZero)
                    If m_B2_25_Sixth < 1 Then B2_25_Sixth = 0
                    B2_26_Sixth = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountSixth, MidpointRounding.AwayFromZero)
                    If m_B2_26_Sixth < 1 Then B2_26_Sixth = 0
                End If


                B2_27_Sixth = B2_25_Sixth + B2_26_Sixth


                ' Each Total sums all six columns. As in the HalfYearly branch, the B2_13, B2_14
                ' and B2_19 totals agree with the totals of their parts, while the clamped B2_20
                ' and B2_21 totals need not.
                B2_1_Total = B2_1_First + B2_1_Second + B2_1_Third + B2_1_Fourth + B2_1_Fifth + B2_1_Sixth


                B2_2_Total = B2_2_First + B2_2_Second + B2_2_Third + B2_2_Fourth + B2_2_Fifth + B2_2_Sixth


                B2_3_Total = B2_3_First + B2_3_Second + B2_3_Third + B2_3_Fourth + B2_3_Fifth + B2_3_Sixth


                B2_4_Total = B2_4_First + B2_4_Second + B2_4_Third + B2_4_Fourth + B2_4_Fifth + B2_4_Sixth


                B2_5_Total = B2_5_First + B2_5_Second + B2_5_Third + B2_5_Fourth + B2_5_Fifth + B2_5_Sixth


                B2_6_Total = B2_6_First + B2_6_Second + B2_6_Third + B2_6_Fourth + B2_6_Fifth + B2_6_Sixth


                B2_7_Total = B2_7_First + B2_7_Second + B2_7_Third + B2_7_Fourth + B2_7_Fifth + B2_7_Sixth


                B2_11_Total = B2_11_First + B2_11_Second + B2_11_Third + B2_11_Fourth + B2_11_Fifth + B2_11_Sixth

                B2_13_Total = B2_13_First + B2_13_Second + B2_13_Third + B2_13_Fourth + B2_13_Fifth + B2_13_Sixth

                B2_9_Total = B2_9_First + B2_9_Second + B2_9_Third + B2_9_Fourth + B2_9_Fifth + B2_9_Sixth

                B2_10_Total = B2_10_First + B2_10_Second + B2_10_Third + B2_10_Fourth + B2_10_Fifth + B2_10_Sixth

                B2_12_Total = B2_12_First + B2_12_Second + B2_12_Third + B2_12_Fourth + B2_12_Fifth + B2_12_Sixth


                B2_14_Total = B2_14_First + B2_14_Second + B2_14_Third + B2_14_Fourth + B2_14_Fifth + B2_14_Sixth

                B2_8_Total = B2_8_First + B2_8_Second + B2_8_Third + B2_8_Fourth + B2_8_Fifth + B2_8_Sixth

                B2_17_Total = B2_17_First + B2_17_Second + B2_17_Third + B2_17_Fourth + B2_17_Fifth + B2_17_Sixth

                B2_18_Total = B2_18_First + B2_18_Second + B2_18_Third + B2_18_Fourth + B2_18_Fifth + B2_18_Sixth

                B2_19_Total = B2_19_First + B2_19_Second + B2_19_Third + B2_19_Fourth + B2_19_Fifth + B2_19_Sixth

                B2_20_Total = B2_20_First + B2_20_Second + B2_20_Third + B2_20_Fourth + B2_20_Fifth + B2_20_Sixth

                B2_21_Total = B2_21_First + B2_21_Second + B2_21_Third + B2_21_Fourth + B2_21_Fifth + B2_21_Sixth

                B2_SBCess_Total = B2_SBCess_First + B2_SBCess_Second + B2_SBCess_Third + B2_SBCess_Fourth + B2_SBCess_Fifth + B2_SBCess_Sixth

                ' The fourth term uses the Forth-spelled member here and in the next four lines,
                ' matching the names written in the Fourth column.
                B2_23_Total = B2_23_First + B2_23_Second + B2_23_Third + B2_23_Forth + B2_23_Fifth + B2_23_Sixth

                B2_24_Total = B2_24_First + B2_24_Second + B2_24_Third + B2_24_Forth + B2_24_Fifth + B2_24_Sixth


                B2_25_Total = B2_25_First + B2_25_Second + B2_25_Third + B2_25_Forth + B2_25_Fifth + B2_25_Sixth

                B2_26_Total = B2_26_First + B2_26_Second + B2_26_Third + B2_26_Forth + B2_26_Fifth + B2_26_Sixth

                B2_27_Total = B2_27_First + B2_27_Second + B2_27_Third + B2_27_Forth + B2_27_Fifth + B2_27_Sixth


            End If

            ' Cleared before the event is raised, so a Recalculated handler that calls ReCalculate
            ' gets a full pass instead of being stopped by the guard.
            IsBusyInCalculating = False

            'Calculate
            RaiseEvent Recalculated(Me, New EventArgs)

        Catch ex As Exception
            ' An exception from any step ends the pass there. Rows after the failing step keep
            ' their previous values, and Recalculated is not raised. With a debugger attached the
            ' message includes the stack trace; the button chosen is ignored either way.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Recalculate ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Recalculate " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Finally
            ' The flag is also cleared in Finally so that a failed pass does not leave every later
            ' call stopped at the guard.
            IsBusyInCalculating = False

            Try
                ' The pending request is cleared before AdvaloremReCalculate runs. If that call
                ' throws, the request is therefore not repeated on the next pass. It runs only
                ' after IsBusyInCalculating has been cleared.
                If IsPendingAdvaloremCalculation Then
                    IsPendingAdvaloremCalculation = False
                    AdvaloremReCalculate()
                End If

            Catch ex As Exception
                ' The inner Try keeps a failure in AdvaloremReCalculate from escaping the Finally
                ' block; it is reported in the same two styles as the main pass.
                If Debugger.IsAttached Then
                    MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Final Recalculate ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Final RecalculateName " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End Try
        End Try

    End Sub


End Class
