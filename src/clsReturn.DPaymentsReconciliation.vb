Partial Public Class clsReturn
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Reconciles each PartD payment amount with the H2 entries in PartH.HDocumentList that carry
    ''' the matching ScheduleHead, appending one Error per failing amount to elist. Sections run in
    ''' a fixed order: D3, D4, D5, D6, D7, DA2, DA3, DA4, DA4_1, DA5, DB3, DB4, DB5, DB6, DB7. Each
    ''' section covers First to Sixth, in that order, so errors appear in elist in the same order.
    ''' </summary>
    Private Sub PartDDocValidate(ByRef elist As List(Of clsValidateInfo), ByRef Handled As Boolean)
        ' One Try covers the whole body. An exception in any block ends all checks that follow it,
        ' and entries already added are kept.
        Try
            ' Without both parts there is nothing to reconcile. The method returns without adding
            ' entries and without touching Handled.
            If PartD Is Nothing OrElse PartH Is Nothing Then Return

            'PartD.D3

            Dim msg As String


            ' flist and totH2amt are shared by all 90 blocks. Each block must reassign flist and
            ' reset totH2amt before summing, or the previous head's list or total leaks into the
            ' next comparison.
            Dim flist As IList
            ' Reset to 0 before every head's summation. An empty match therefore compares the
            ' entered amount against 0, not against a stale total.
            Dim totH2amt As Double

            ' Each element of the non-generic flist is converted to clsHDocuments as the loops
            ' read it.
            Dim H2 As clsHDocuments


            ' D3 pairs head "35" with First and "36" with Second. Heads "37", "38", "39" and "06"
            ' go with Third to Sixth.
            totH2amt = 0
            ' Heads are matched as whole strings, so "06" and "6" are different heads, and the
            ' leading zeros must match what the H2 entries store. A challan whose head appears in
            ' none of the queries in this method is never summed or flagged here.
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "35" _
                     Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                ' Every matching entry's ChallanAmount is added, and duplicates are not merged.
                ' Two entries of 500 under the same head total 1000. If amounts below zero are
                ' stored, they reduce the total: 1500 and -500 also give 1000.
                totH2amt += H2.ChallanAmount
            Next

            ' Cleared for every block. Without it, the previous block's message would be added
            ' again under this block even when this one passes.
            msg = ""
            ' A missing challan is reported only when the entered amount is at least 1. With no
            ' matching entries and an amount of 0.75, this branch is skipped and the mismatch
            ' branch fires instead. It prints "Rs.1 does not match with Rs.0" because F0 rounds
            ' 0.75 up. With no entries and an amount of exactly 0, both sides are 0 and nothing is
            ' added.
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D3_First >= 1 Then
                ' F0 drops the decimals in the shown amount. An entered 1250.60 appears as
                ' Rs.1251.
                msg = String.Format("Please enter Challan/SourceDocumentNumber for D3 in (H2) as you have entered the amount Rs.{0} in PartD.D3 First. ", PartD.D3_First.ToString("F0"))
            ElseIf CDec(totH2amt) <> CDec(PartD.D3_First) Then
                ' The comparison is made on Decimal values converted from the Doubles, with no
                ' further tolerance. Entries of 600.2
                ' and 400.2 total 1000.4 against an entered 1000, which raises this message even
                ' though F0 prints both sides as Rs.1000. Entries present while the entered amount
                ' is 0 also land here: one challan of 500 gives "Rs.0 does not match with Rs.500".
                msg = String.Format("The entered amount Rs.{0} in PartD.D3 First does not match with Rs.{1} ( total D3 entry amount of (H2) ). ", PartD.D3_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            ' An empty msg means the block passed: either no challans and an amount below 1 that
            ' equals the total, or a total equal to the entered amount.
            If Not String.IsNullOrEmpty(msg) Then
                ' Every failure is filed against PartH under the key "H2" with Error severity,
                ' whichever PartD field caused it. Only the message text names the field. Each
                ' block adds at most one entry, so a return collects up to 90 entries here, or 30
                ' when it is half-yearly.
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If

          
            ' Each block runs its own query over the whole HDocumentList. With 200 entries, a
            ' return that is not half-yearly makes 90 passes and 18,000 head comparisons; a
            ' half-yearly one makes 30 passes and 6,000.
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "36" _
                                Select c).ToList
            ' Dropping this reset would compare D3 Second with the D3 First total plus its own.
            ' For example, 300 + 200 = 500 would be compared against an entered 200.
            totH2amt = 0
            ' The loop walks the list that ToList built when the query ran. Entries added to
            ' HDocumentList after that point are not counted in this block's total.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next

            msg = ""
            ' ToList returns an empty list when nothing matches, not Nothing. It is the Count = 0
            ' test that detects a missing challan here and in every block, and the Is Nothing test
            ' does not decide the outcome.
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D3_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for D3 in (H2) as you have entered the amount Rs.{0} in PartD.D3 Second. ", PartD.D3_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.D3_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.D3 Second does not match with Rs.{1} ( total D3 entry amount of (H2) ). ", PartD.D3_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                ' elist is passed ByRef, but only Add is called on it. The caller's list grows in
                ' place, entries it already held are kept, and the reference itself is not
                ' replaced.
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If

            ' Third to Sixth are reconciled only when ReturnUnitPeriod is not HalfYearly. A
            ' half-yearly return checks First and Second alone, so challans under "37", "38",
            ' "39" or "06" are then compared with nothing. Every later section repeats this gate.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                ' Head "37" carries D3 Third. Two challans of 250 and 750 under it total 1000. An
                ' entered 1000 passes, while 900 adds "The entered amount Rs.900 in PartD.D3 Third
                ' does not match with Rs.1000".
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "37" _
                        Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                ' Amounts between 0 and 1 do not meet the threshold. An entered 0.4 with no "37"
                ' challans falls to the mismatch branch. F0 rounds 0.4 down, so the message reads
                ' Rs.0 does not match with Rs.0.
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D3_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D3 in (H2) as you have entered the amount Rs.{0} in PartD.D3 Third. ", PartD.D3_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.D3_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D3 Third does not match with Rs.{1} ( total D3 entry amount of (H2) ). ", PartD.D3_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If

                ' An entered amount below zero does not meet the at-least-1 threshold either. With
                ' no challans under "38", a D3_Fourth of -200 is reported by the mismatch branch
                ' as Rs.-200 against Rs.0.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "38" _
                        Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D3_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D3 in (H2) as you have entered the amount Rs.{0} in PartD.D3 Fourth. ", PartD.D3_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.D3_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D3 Fourth does not match with Rs.{1} ( total D3 entry amount of (H2) ). ", PartD.D3_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If

                ' A challan meant for D3 Fourth but filed under "39" produces two entries. Fourth
                ' has an amount and no "38" challan, so it asks for the challan. Fifth, left at 0,
                ' reports Rs.0 against the misfiled total.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "39" _
                                        Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D3_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D3 in (H2) as you have entered the amount Rs.{0} in PartD.D3 Fifth. ", PartD.D3_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.D3_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D3 Fifth does not match with Rs.{1} ( total D3 entry amount of (H2) ). ", PartD.D3_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                ' With D3_Sixth left at 0 and no "06" entries, both branches are skipped and
                ' nothing is added. This is the usual outcome for an unused period column.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "06" _
                                        Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D3_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D3 in (H2) as you have entered the amount Rs.{0} in PartD.D3 Sixth. ", PartD.D3_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.D3_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D3 Sixth does not match with Rs.{1} ( total D3 entry amount of (H2) ). ", PartD.D3_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If

            'PartD.D4 
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "08" _
                                      Select c).ToList
            ' D4 pairs "08" with First and "40" with Second, then "41", "42", "43" and "07" with
            ' Third to Sixth. As in every section, the First and Second blocks run for all return
            ' periods.
            totH2amt = 0
            ' Head "08" is summed for D4 First. Challans of 1200 and 300 total 1500. D4_First of
            ' 1500 passes, and 1400 adds a mismatch printing Rs.1400 against Rs.1500.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next

            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D4_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for D4 in (H2) as you have entered the amount Rs.{0} in PartD.D4 First. ", PartD.D4_First.ToString("F0"))
            ElseIf totH2amt <> PartD.D4_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.D4 First does not match with Rs.{1} ( total D4 entry amount of (H2) ). ", PartD.D4_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            ' When every check fails, a half-yearly return places this D4 First entry third in the
            ' method's output, after the two D3 checks. Other periods place it seventh, after all
            ' six D3 checks.
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' Only ScheduleHead and ChallanAmount are read from each entry. No other field of an
            ' H2 entry, such as its document number, affects the result.
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "40" _
                                   Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D4_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for D4 in (H2) as you have entered the amount Rs.{0} in PartD.D4 Second. ", PartD.D4_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.D4_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.D4 Second does not match with Rs.{1} ( total D4 entry amount of (H2) ). ", PartD.D4_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' Same period gate as for D3. A half-yearly return stops D4 at Second and does not
            ' read D4_Third to D4_Sixth at all, so any figure left in them raises no error.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                ' Heads "40" to "43" run in order for D4 Second to Fifth, so a D4 Fourth challan
                ' belongs under "42". Filed under "41" instead, it is added to D4 Third's total.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "41" _
                                       Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D4_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D4 in (H2) as you have entered the amount Rs.{0} in PartD.D4 Third. ", PartD.D4_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.D4_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D4 Third does not match with Rs.{1} ( total D4 entry amount of (H2) ). ", PartD.D4_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "42" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D4_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D4 in (H2) as you have entered the amount Rs.{0} in PartD.D4 Fourth. ", PartD.D4_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.D4_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D4 Fourth does not match with Rs.{1} ( total D4 entry amount of (H2) ). ", PartD.D4_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                ' "43" ends the D4 run. The next number, "44", is read as D5 Second, so a D4 Fifth
                ' challan keyed one too high moves into section D5.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "43" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D4_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D4 in (H2) as you have entered the amount Rs.{0} in PartD.D4 Fifth. ", PartD.D4_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.D4_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D4 Fifth does not match with Rs.{1} ( total D4 entry amount of (H2) ). ", PartD.D4_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                ' D4 Sixth reads "07", outside the "40" to "43" run. A Sixth challan filed under
                ' "44" by mistake is counted toward D5 Second instead and fails there unless
                ' D5_Second already includes it.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "07" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D4_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D4 in (H2) as you have entered the amount Rs.{0} in PartD.D4 Sixth. ", PartD.D4_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.D4_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D4 Sixth does not match with Rs.{1} ( total D4 entry amount of (H2) ). ", PartD.D4_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If
            'PartD.D5 
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "03" _
                                      Select c).ToList
            ' D5 pairs "03" with First and "44" with Second, then "45", "46", "47" and "01" with
            ' Third to Sixth.
            totH2amt = 0
            ' Three challans of 400, 400 and 450 under "03" total 1250, and D5_First must equal
            ' that exactly. An entered 1250.40 fails even though F0 prints both sides as Rs.1250.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D5_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for D5 in (H2) as you have entered the amount Rs.{0} in PartD.D5 First. ", PartD.D5_First.ToString("F0"))
            ElseIf totH2amt <> PartD.D5_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.D5 First does not match with Rs.{1} ( total D5 entry amount of (H2) ). ", PartD.D5_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' D5 Second is checked for half-yearly returns too, so every return must reconcile
            ' "44" challans with D5_Second.
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "44" _
                                  Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D5_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for D5 in (H2) as you have entered the amount Rs.{0} in PartD.D5 Second. ", PartD.D5_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.D5_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.D5 Second does not match with Rs.{1} ( total D5 entry amount of (H2) ). ", PartD.D5_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' For half-yearly returns, D5 checks end here. Amounts in D5_Third to D5_Sixth raise
            ' nothing, even with no challans under their heads.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "45" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D5_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D5 in (H2) as you have entered the amount Rs.{0} in PartD.D5 Third. ", PartD.D5_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.D5_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D5 Third does not match with Rs.{1} ( total D5 entry amount of (H2) ). ", PartD.D5_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    ' F0 prints no thousands separators, so a D5_Third of 150000 appears as
                    ' Rs.150000 in the message.
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "46" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D5_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D5 in (H2) as you have entered the amount Rs.{0} in PartD.D5 Fourth. ", PartD.D5_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.D5_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D5 Fourth does not match with Rs.{1} ( total D5 entry amount of (H2) ). ", PartD.D5_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "47" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D5_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D5 in (H2) as you have entered the amount Rs.{0} in PartD.D5 Fifth. ", PartD.D5_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.D5_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D5 Fifth does not match with Rs.{1} ( total D5 entry amount of (H2) ). ", PartD.D5_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                ' Head "01" is read again for DB4 First later in this method, so the same challans
                ' count toward both D5 Sixth and DB4 First. One challan of 700 under "01", with
                ' D5_Sixth 700 and DB4_First 0, passes here but is reported at DB4 First as Rs.0
                ' against Rs.700.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "01" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D5_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D5 in (H2) as you have entered the amount Rs.{0} in PartD.D5 Sixth. ", PartD.D5_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.D5_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D5 Sixth does not match with Rs.{1} ( total D5 entry amount of (H2) ). ", PartD.D5_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If
            'PartD.D6
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "18" _
                                     Select c).ToList
            ' D6 uses "18" and "48" for First and Second, then "49", "50", "51" and "02" for Third
            ' to Sixth.
            totH2amt = 0
            ' An entry of 0 under "18" still counts as present. D6_First of 250 with only that
            ' entry therefore skips the missing-challan message and gets Rs.250 does not match
            ' with Rs.0.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D6_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for D6 in (H2) as you have entered the amount Rs.{0} in PartD.D6 First. ", PartD.D6_First.ToString("F0"))
            ElseIf totH2amt <> PartD.D6_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.D6 First does not match with Rs.{1} ( total D6 entry amount of (H2) ). ", PartD.D6_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' An entry whose ScheduleHead is Nothing compares like an empty string under VB's =
            ' operator. It matches no head and raises no exception.
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "48" _
                                 Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D6_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for D6 in (H2) as you have entered the amount Rs.{0} in PartD.D6 Second. ", PartD.D6_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.D6_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.D6 Second does not match with Rs.{1} ( total D6 entry amount of (H2) ). ", PartD.D6_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' Any ReturnUnitPeriod other than HalfYearly takes this branch and gets the full six
            ' checks for D6.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                ' For a return that is not half-yearly, this is the 21st of the 90 checks. Entries
                ' appear in elist in check order, so a failure here follows any failures from D3
                ' through D6 Second.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "49" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D6_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D6 in (H2) as you have entered the amount Rs.{0} in PartD.D6 Third. ", PartD.D6_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.D6_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D6 Third does not match with Rs.{1} ( total D6 entry amount of (H2) ). ", PartD.D6_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "50" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D6_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D6 in (H2) as you have entered the amount Rs.{0} in PartD.D6 Fourth. ", PartD.D6_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.D6_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D6 Fourth does not match with Rs.{1} ( total D6 entry amount of (H2) ). ", PartD.D6_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "51" _
                                    Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D6_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D6 in (H2) as you have entered the amount Rs.{0} in PartD.D6 Fifth. ", PartD.D6_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.D6_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D6 Fifth does not match with Rs.{1} ( total D6 entry amount of (H2) ). ", PartD.D6_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                ' Head "02" is also DB5 First's head. With D6_Sixth and DB5_First each 600 and one
                ' challan of 600 under "02", both pass. Two such challans would fail both blocks,
                ' since each sees 1200.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "02" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D6_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D6 in (H2) as you have entered the amount Rs.{0} in PartD.D6 Sixth. ", PartD.D6_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.D6_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D6 Sixth does not match with Rs.{1} ( total D6 entry amount of (H2) ). ", PartD.D6_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If
            'PartD.D7 
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "19" _
                                 Select c).ToList
            ' D7 uses "19" and "52" for First and Second, then "53", "54", "55" and "20" for Third
            ' to Sixth.
            totH2amt = 0
            ' Twelve challans of 100 under "19" total 1200. That passes against D7_First of 1200
            ' and fails against 1100, printing Rs.1100 against Rs.1200.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D7_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for D7 in (H2) as you have entered the amount Rs.{0} in PartD.D7 First. ", PartD.D7_First.ToString("F0"))
            ElseIf totH2amt <> PartD.D7_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.D7 First does not match with Rs.{1} ( total D7 entry amount of (H2) ). ", PartD.D7_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' An element of HDocumentList that is itself Nothing makes the query's c.ScheduleHead
            ' throw. That ends this block and every later one through the Catch.
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "52" _
                                 Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D7_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for D7 in (H2) as you have entered the amount Rs.{0} in PartD.D7 Second. ", PartD.D7_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.D7_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.D7 Second does not match with Rs.{1} ( total D7 entry amount of (H2) ). ", PartD.D7_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' Moving a block out of this If would make half-yearly returns reconcile that amount
            ' too. With nothing entered there, any challans under the head would then be reported
            ' as a mismatch.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "53" _
                                    Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D7_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D7 in (H2) as you have entered the amount Rs.{0} in PartD.D7 Third. ", PartD.D7_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.D7_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D7 Third does not match with Rs.{1} ( total D7 entry amount of (H2) ). ", PartD.D7_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "54" _
                                    Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D7_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D7 in (H2) as you have entered the amount Rs.{0} in PartD.D7 Fourth. ", PartD.D7_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.D7_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D7 Fourth does not match with Rs.{1} ( total D7 entry amount of (H2) ). ", PartD.D7_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "55" _
                                    Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D7_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D7 in (H2) as you have entered the amount Rs.{0} in PartD.D7 Fifth. ", PartD.D7_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.D7_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D7 Fifth does not match with Rs.{1} ( total D7 entry amount of (H2) ). ", PartD.D7_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                ' D7 Sixth reads "20", next to D7 First's "19" rather than after the "53" to "55"
                ' run. A D7 Sixth challan keyed "56" is instead counted toward DA2 Second.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "20" _
                                    Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.D7_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for D7 in (H2) as you have entered the amount Rs.{0} in PartD.D7 Sixth. ", PartD.D7_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.D7_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.D7 Sixth does not match with Rs.{1} ( total D7 entry amount of (H2) ). ", PartD.D7_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If
            'START : PartD.DA2
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "26" _
                                Select c).ToList
            ' DA2 uses "26" and "56" for First and Second, then "57" to "60" in order for Third to
            ' Sixth.
            totH2amt = 0
            ' From DA2 on, the sections follow D7 in elist. With every check failing, a
            ' half-yearly return puts DA2 First 11th and other periods put it 31st.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA2_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DA2 in (H2) as you have entered the amount Rs.{0} in PartD.DA2 First. ", PartD.DA2_First.ToString("F0"))
            ElseIf totH2amt <> PartD.DA2_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DA2 First does not match with Rs.{1} ( total DA2 entry amount of (H2) ). ", PartD.DA2_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "56" _
                                Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA2_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DA2 in (H2) as you have entered the amount Rs.{0} in PartD.DA2 Second. ", PartD.DA2_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.DA2_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DA2 Second does not match with Rs.{1} ( total DA2 entry amount of (H2) ). ", PartD.DA2_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If

            ' DA2 Third to Sixth follow the same half-yearly gate as the other sections.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "57" _
                                Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA2_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA2 in (H2) as you have entered the amount Rs.{0} in PartD.DA2 Third. ", PartD.DA2_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.DA2_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA2 Third does not match with Rs.{1} ( total DA2 entry amount of (H2) ). ", PartD.DA2_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If

                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "58" _
                            Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA2_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA2 in (H2) as you have entered the amount Rs.{0} in PartD.DA2 Fourth. ", PartD.DA2_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA2_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA2 Fourth does not match with Rs.{1} ( total DA2 entry amount of (H2) ). ", PartD.DA2_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If

                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "59" _
                            Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA2_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA2 in (H2) as you have entered the amount Rs.{0} in PartD.DA2 Fifth. ", PartD.DA2_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA2_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA2 Fifth does not match with Rs.{1} ( total DA2 entry amount of (H2) ). ", PartD.DA2_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If

                ' Head "60" ends the DA2 run, and DA3 Second resumes at "64". Challans under "61",
                ' "62" or "63" are summed by no block of this method, so they neither satisfy nor
                ' contradict any PartD amount.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "60" _
                            Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA2_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA2 in (H2) as you have entered the amount Rs.{0} in PartD.DA2 Sixth. ", PartD.DA2_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA2_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA2 Sixth does not match with Rs.{1} ( total DA2 entry amount of (H2) ). ", PartD.DA2_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If

            'PartD.DA3
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "31" _
                                 Select c).ToList
            ' DA3 uses "31" and "64" for First and Second, then "65", "66", "67" and "27" for
            ' Third to Sixth.
            totH2amt = 0
            ' DA3 First reads "31". A DA3 Second challan keyed "61" matches no query, so
            ' DA3_Second of 800 asks for a challan while that entry goes unchecked.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA3_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DA3 in (H2) as you have entered the amount Rs.{0} in PartD.DA3 First. ", PartD.DA3_First.ToString("F0"))
            ElseIf totH2amt <> PartD.DA3_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DA3 First does not match with Rs.{1} ( total DA3 entry amount of (H2) ). ", PartD.DA3_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "64" _
                                 Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA3_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DA3 in (H2) as you have entered the amount Rs.{0} in PartD.DA3 Second. ", PartD.DA3_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.DA3_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DA3 Second does not match with Rs.{1} ( total DA3 entry amount of (H2) ). ", PartD.DA3_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' DA3 Third to Sixth are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "65" _
                                Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA3_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA3 in (H2) as you have entered the amount Rs.{0} in PartD.DA3 Third. ", PartD.DA3_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.DA3_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA3 Third does not match with Rs.{1} ( total DA3 entry amount of (H2) ). ", PartD.DA3_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If

                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "66" _
                            Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA3_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA3 in (H2) as you have entered the amount Rs.{0} in PartD.DA3 Fourth. ", PartD.DA3_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA3_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA3 Fourth does not match with Rs.{1} ( total DA3 entry amount of (H2) ). ", PartD.DA3_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If

                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "67" _
                            Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA3_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA3 in (H2) as you have entered the amount Rs.{0} in PartD.DA3 Fifth. ", PartD.DA3_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA3_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA3 Fifth does not match with Rs.{1} ( total DA3 entry amount of (H2) ). ", PartD.DA3_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If

                ' DA3 Sixth reads "27", one below DA4 First's "28". A DA3 Sixth challan keyed "28"
                ' is added to DA4 First, which is checked for every return period.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "27" _
                            Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA3_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA3 in (H2) as you have entered the amount Rs.{0} in PartD.DA3 Sixth. ", PartD.DA3_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA3_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA3 Sixth does not match with Rs.{1} ( total DA3 entry amount of (H2) ). ", PartD.DA3_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If
            'END : PartD.DA3

            'PartD.DA4 
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "28" _
                                      Select c).ToList
            ' DA4 uses "28" and "68" for First and Second, then "69", "70", "71" and "29" for
            ' Third to Sixth.
            totH2amt = 0
            ' Head "28" for DA4 First. Challans of 2000 and 500 total 2500. DA4_First of 2500
            ' passes, and 2000 adds a mismatch printing Rs.2000 against Rs.2500.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next

            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA4_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DA4 in (H2) as you have entered the amount Rs.{0} in PartD.DA4 First. ", PartD.DA4_First.ToString("F0"))
            ElseIf totH2amt <> PartD.DA4_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DA4 First does not match with Rs.{1} ( total DA4 entry amount of (H2) ). ", PartD.DA4_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "68" _
                                   Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA4_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DA4 in (H2) as you have entered the amount Rs.{0} in PartD.DA4 Second. ", PartD.DA4_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.DA4_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DA4 Second does not match with Rs.{1} ( total DA4 entry amount of (H2) ). ", PartD.DA4_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' DA4 Third to Sixth are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "69" _
                                       Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA4_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA4 in (H2) as you have entered the amount Rs.{0} in PartD.DA4 Third. ", PartD.DA4_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.DA4_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA4 Third does not match with Rs.{1} ( total DA4 entry amount of (H2) ). ", PartD.DA4_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "70" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA4_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA4 in (H2) as you have entered the amount Rs.{0} in PartD.DA4 Fourth. ", PartD.DA4_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA4_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA4 Fourth does not match with Rs.{1} ( total DA4 entry amount of (H2) ). ", PartD.DA4_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "71" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA4_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA4 in (H2) as you have entered the amount Rs.{0} in PartD.DA4 Fifth. ", PartD.DA4_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA4_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA4 Fifth does not match with Rs.{1} ( total DA4 entry amount of (H2) ). ", PartD.DA4_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                ' DA4 Sixth reads "29". Together with "28", this puts DA4's First and Sixth heads
                ' next to each other, apart from its "68" to "71" run.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "29" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA4_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA4 in (H2) as you have entered the amount Rs.{0} in PartD.DA4 Sixth. ", PartD.DA4_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA4_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA4 Sixth does not match with Rs.{1} ( total DA4 entry amount of (H2) ). ", PartD.DA4_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If
            'PartD.DA4_1 
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "12" _
                                      Select c).ToList
            ' The DA4_1 properties use an underscore but appear as "DA4.1" in the messages, so
            ' searching the message text for the property name finds nothing. The heads are "12"
            ' and "72", then "73", "74", "75" and "13".
            totH2amt = 0
            ' Both DA4_1 message types label the H2 total as the DA4 entry amount, the same
            ' wording DA4 itself uses. The opening "PartD.DA4.1" part is what tells the two
            ' sections' mismatches apart.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next

            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA4_1_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DA4.1 in (H2) as you have entered the amount Rs.{0} in PartD.DA4.1 First. ", PartD.DA4_1_First.ToString("F0"))
            ElseIf totH2amt <> PartD.DA4_1_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DA4.1 First does not match with Rs.{1} ( total DA4 entry amount of (H2) ). ", PartD.DA4_1_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "72" _
                                   Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA4_1_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DA4.1 in (H2) as you have entered the amount Rs.{0} in PartD.DA4.1 Second. ", PartD.DA4_1_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.DA4_1_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DA4.1 Second does not match with Rs.{1} ( total DA4 entry amount of (H2) ). ", PartD.DA4_1_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' DA4_1 Third to Sixth are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "73" _
                                       Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA4_1_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA4.1 in (H2) as you have entered the amount Rs.{0} in PartD.DA4.1 Third. ", PartD.DA4_1_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.DA4_1_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA4.1 Third does not match with Rs.{1} ( total DA4 entry amount of (H2) ). ", PartD.DA4_1_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "74" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA4_1_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA4.1 in (H2) as you have entered the amount Rs.{0} in PartD.DA4.1 Fourth. ", PartD.DA4_1_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA4_1_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA4.1 Fourth does not match with Rs.{1} ( total DA4 entry amount of (H2) ). ", PartD.DA4_1_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "75" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA4_1_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA4.1 in (H2) as you have entered the amount Rs.{0} in PartD.DA4.1 Fifth. ", PartD.DA4_1_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA4_1_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA4.1 Fifth does not match with Rs.{1} ( total DA4 entry amount of (H2) ). ", PartD.DA4_1_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                ' DA4_1 Sixth reads "13", next to DA4_1 First's "12". A challan keyed "12" when it
                ' belongs under "13" adds to DA4_1 First, which is checked for every period, while
                ' this block, for a period that is not half-yearly, asks for the missing challan.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "13" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA4_1_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA4.1 in (H2) as you have entered the amount Rs.{0} in PartD.DA4.1 Sixth. ", PartD.DA4_1_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA4_1_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA4.1 Sixth does not match with Rs.{1} ( total DA4 entry amount of (H2) ). ", PartD.DA4_1_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If
            'PartD.DA5
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "04" _
                                      Select c).ToList
            ' DA5 uses "04" and "76" for First and Second, then "77", "78", "79" and "05" for
            ' Third to Sixth.
            totH2amt = 0
            ' DA5 First reads "04" and DA5 Sixth "05". Heads "01" to "09" are spread over D5, DB4,
            ' D6, DB5, DA5, D3, D4 and DB6, so a one-digit slip moves a challan into another
            ' section's total.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA5_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DA5 in (H2) as you have entered the amount Rs.{0} in PartD.DA5 First. ", PartD.DA5_First.ToString("F0"))
            ElseIf totH2amt <> PartD.DA5_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DA5 First does not match with Rs.{1} ( total DA5 entry amount of (H2) ). ", PartD.DA5_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "76" _
                                  Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA5_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DA5 in (H2) as you have entered the amount Rs.{0} in PartD.DA5 Second. ", PartD.DA5_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.DA5_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DA5 Second does not match with Rs.{1} ( total DA5 entry amount of (H2) ). ", PartD.DA5_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' DA5 Third to Sixth are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "77" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA5_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA5 in (H2) as you have entered the amount Rs.{0} in PartD.DA5 Third. ", PartD.DA5_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.DA5_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA5 Third does not match with Rs.{1} ( total DA5 entry amount of (H2) ). ", PartD.DA5_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "78" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA5_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA5 in (H2) as you have entered the amount Rs.{0} in PartD.DA5 Fourth. ", PartD.DA5_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA5_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA5 Fourth does not match with Rs.{1} ( total DA5 entry amount of (H2) ). ", PartD.DA5_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "79" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA5_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA5 in (H2) as you have entered the amount Rs.{0} in PartD.DA5 Fifth. ", PartD.DA5_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA5_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA5 Fifth does not match with Rs.{1} ( total DA5 entry amount of (H2) ). ", PartD.DA5_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                ' With one challan of 300 under "05" and DA5_Sixth of 300, this passes for returns
                ' that are not half-yearly. In a half-yearly return the same challan is read by no
                ' block.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "05" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DA5_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DA5 in (H2) as you have entered the amount Rs.{0} in PartD.DA5 Sixth. ", PartD.DA5_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.DA5_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DA5 Sixth does not match with Rs.{1} ( total DA5 entry amount of (H2) ). ", PartD.DA5_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If

            'PartD.DB3
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "82" _
                                 Select c).ToList
            ' DB3 uses "82" and "93" for First and Second, then "94", "95", "96" and "83" for
            ' Third to Sixth.
            totH2amt = 0
            ' After "82", the DB heads jump to "93". Heads "84", "85", "87" and "90" to "92"
            ' appear in no query here, so challans keyed under them are ignored by this method.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB3_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DB3 in (H2) as you have entered the amount Rs.{0} in PartD.DB3 First. ", PartD.DB3_First.ToString("F0"))
            ElseIf totH2amt <> PartD.DB3_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DB3 First does not match with Rs.{1} ( total DB3 entry amount of (H2) ). ", PartD.DB3_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "93" _
                                 Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB3_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DB3 in (H2) as you have entered the amount Rs.{0} in PartD.DB3 Second. ", PartD.DB3_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.DB3_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DB3 Second does not match with Rs.{1} ( total DB3 entry amount of (H2) ). ", PartD.DB3_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' DB3 Third to Sixth are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "94" _
                                Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB3_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB3 in (H2) as you have entered the amount Rs.{0} in PartD.DB3 Third. ", PartD.DB3_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.DB3_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB3 Third does not match with Rs.{1} ( total DB3 entry amount of (H2) ). ", PartD.DB3_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If

                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "95" _
                            Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB3_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB3 in (H2) as you have entered the amount Rs.{0} in PartD.DB3 Fourth. ", PartD.DB3_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB3_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB3 Fourth does not match with Rs.{1} ( total DB3 entry amount of (H2) ). ", PartD.DB3_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If

                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "96" _
                            Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB3_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB3 in (H2) as you have entered the amount Rs.{0} in PartD.DB3 Fifth. ", PartD.DB3_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB3_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB3 Fifth does not match with Rs.{1} ( total DB3 entry amount of (H2) ). ", PartD.DB3_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If

                ' DB3 Sixth reads "83", one above DB3 First's "82". With every check failing, a
                ' return that is not half-yearly places this 66th.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "83" _
                            Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB3_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB3 in (H2) as you have entered the amount Rs.{0} in PartD.DB3 Sixth. ", PartD.DB3_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB3_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB3 Sixth does not match with Rs.{1} ( total DB3 entry amount of (H2) ). ", PartD.DB3_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If

            'PartD.DB4 
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "01" _
                                      Select c).ToList
            ' DB4 uses "01" and "97" for First and Second, then "98", "99", "100" and "81" for
            ' Third to Sixth. Matching is on the whole string, so "100" never matches "10" or
            ' "01".
            totH2amt = 0
            ' DB4 First is checked for every period, while D5 Sixth, which also reads "01", is not
            ' checked for half-yearly returns. A half-yearly return with "01" challans of 700 must
            ' enter 700 in DB4_First, or this block reports Rs.0 against Rs.700.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next

            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB4_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DB4 in (H2) as you have entered the amount Rs.{0} in PartD.DB4 First. ", PartD.DB4_First.ToString("F0"))
            ElseIf totH2amt <> PartD.DB4_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DB4 First does not match with Rs.{1} ( total DB4 entry amount of (H2) ). ", PartD.DB4_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "97" _
                                  Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB4_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DB4 in (H2) as you have entered the amount Rs.{0} in PartD.DB4 Second. ", PartD.DB4_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.DB4_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DB4 Second does not match with Rs.{1} ( total DB4 entry amount of (H2) ). ", PartD.DB4_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' DB4 Third to Sixth are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "98" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB4_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB4 in (H2) as you have entered the amount Rs.{0} in PartD.DB4 Third. ", PartD.DB4_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.DB4_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB4 Third does not match with Rs.{1} ( total DB4 entry amount of (H2) ). ", PartD.DB4_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "99" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB4_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB4 in (H2) as you have entered the amount Rs.{0} in PartD.DB4 Fourth. ", PartD.DB4_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB4_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB4 Fourth does not match with Rs.{1} ( total DB4 entry amount of (H2) ). ", PartD.DB4_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                ' From here, heads run to three digits. Each is still matched as a whole string,
                ' in the same way as the two-digit ones.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "100" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB4_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB4 in (H2) as you have entered the amount Rs.{0} in PartD.DB4 Fifth. ", PartD.DB4_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB4_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB4 Fifth does not match with Rs.{1} ( total DB4 entry amount of (H2) ). ", PartD.DB4_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "81" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB4_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB4 in (H2) as you have entered the amount Rs.{0} in PartD.DB4 Sixth. ", PartD.DB4_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB4_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB4 Sixth does not match with Rs.{1} ( total DB4 entry amount of (H2) ). ", PartD.DB4_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If
            'PartD.DB5
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "02" _
                                      Select c).ToList
            ' DB5 uses "02" and "101" for First and Second, then "102", "103", "104" and "80" for
            ' Third to Sixth.
            totH2amt = 0
            ' Head "02" is shared with D6 Sixth. In a half-yearly return D6 Sixth is skipped, so
            ' "02" challans are compared with DB5_First alone.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB5_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DB5 in (H2) as you have entered the amount Rs.{0} in PartD.DB5 First. ", PartD.DB5_First.ToString("F0"))
            ElseIf totH2amt <> PartD.DB5_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DB5 First does not match with Rs.{1} ( total DB5 entry amount of (H2) ). ", PartD.DB5_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "101" _
                                  Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB5_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DB5 in (H2) as you have entered the amount Rs.{0} in PartD.DB5 Second. ", PartD.DB5_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.DB5_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DB5 Second does not match with Rs.{1} ( total DB5 entry amount of (H2) ). ", PartD.DB5_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' DB5 Third to Sixth are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "102" _
                                      Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB5_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB5 in (H2) as you have entered the amount Rs.{0} in PartD.DB5 Third. ", PartD.DB5_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.DB5_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB5 Third does not match with Rs.{1} ( total DB5 entry amount of (H2) ). ", PartD.DB5_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "103" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB5_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB5 in (H2) as you have entered the amount Rs.{0} in PartD.DB5 Fourth. ", PartD.DB5_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB5_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB5 Fourth does not match with Rs.{1} ( total DB5 entry amount of (H2) ). ", PartD.DB5_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "104" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB5_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB5 in (H2) as you have entered the amount Rs.{0} in PartD.DB5 Fifth. ", PartD.DB5_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB5_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB5 Fifth does not match with Rs.{1} ( total DB5 entry amount of (H2) ). ", PartD.DB5_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "80" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB5_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB5 in (H2) as you have entered the amount Rs.{0} in PartD.DB5 Sixth. ", PartD.DB5_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB5_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB5 Sixth does not match with Rs.{1} ( total DB5 entry amount of (H2) ). ", PartD.DB5_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If
            'PartD.DB6
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "09" _
                                     Select c).ToList
            ' DB6 uses "09" and "105" for First and Second, then "106", "107", "108" and "86" for
            ' Third to Sixth.
            totH2amt = 0
            ' In a half-yearly return, DB6's two checks, on "09" and "105", are the 27th and 28th
            ' of 30. Its remaining heads, "106" to "108" and "86", are read only for other
            ' periods.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB6_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DB6 in (H2) as you have entered the amount Rs.{0} in PartD.DB6 First. ", PartD.DB6_First.ToString("F0"))
            ElseIf totH2amt <> PartD.DB6_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DB6 First does not match with Rs.{1} ( total DB6 entry amount of (H2) ). ", PartD.DB6_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "105" _
                                 Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB6_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DB6 in (H2) as you have entered the amount Rs.{0} in PartD.DB6 Second. ", PartD.DB6_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.DB6_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DB6 Second does not match with Rs.{1} ( total DB6 entry amount of (H2) ). ", PartD.DB6_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' DB6 Third to Sixth are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "106" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB6_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB6 in (H2) as you have entered the amount Rs.{0} in PartD.DB6 Third. ", PartD.DB6_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.DB6_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB6 Third does not match with Rs.{1} ( total DB6 entry amount of (H2) ). ", PartD.DB6_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "107" _
                                    Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB6_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB6 in (H2) as you have entered the amount Rs.{0} in PartD.DB6 Fourth. ", PartD.DB6_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB6_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB6 Fourth does not match with Rs.{1} ( total DB6 entry amount of (H2) ). ", PartD.DB6_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "108" _
                                    Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB6_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB6 in (H2) as you have entered the amount Rs.{0} in PartD.DB6 Fifth. ", PartD.DB6_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB6_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB6 Fifth does not match with Rs.{1} ( total DB6 entry amount of (H2) ). ", PartD.DB6_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                ' DB6 Sixth reads "86", between DB4 Sixth's "81" and DB7 Sixth's "88". A slip
                ' between these Sixth heads moves a challan into another section's Sixth total.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "86" _
                                     Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB6_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB6 in (H2) as you have entered the amount Rs.{0} in PartD.DB6 Sixth. ", PartD.DB6_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB6_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB6 Sixth does not match with Rs.{1} ( total DB6 entry amount of (H2) ). ", PartD.DB6_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If
            'PartD.DB7 
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "89" _
                                 Select c).ToList
            ' DB7 uses "89" and "109" for First and Second, then "110", "111", "112" and "88" for
            ' Third to Sixth. It is the last section, so its errors are the last ones appended to
            ' elist.
            totH2amt = 0
            ' DB7 First reads "89", and its Sixth head "88" is one below it. Challans of 1500
            ' under "89" pass against DB7_First of 1500, while 1000 prints Rs.1000 against
            ' Rs.1500.
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB7_First >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DB7 in (H2) as you have entered the amount Rs.{0} in PartD.DB7 First. ", PartD.DB7_First.ToString("F0"))
            ElseIf totH2amt <> PartD.DB7_First Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DB7 First does not match with Rs.{1} ( total DB7 entry amount of (H2) ). ", PartD.DB7_First.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "109" _
                                 Select c).ToList
            totH2amt = 0
            For Each H2 In flist
                totH2amt += H2.ChallanAmount
            Next
            msg = ""
            If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB7_Second >= 1 Then
                msg = String.Format("Please enter Challan/SourceDocumentNumber for DB7 in (H2) as you have entered the amount Rs.{0} in PartD.DB7 Second. ", PartD.DB7_Second.ToString("F0"))
            ElseIf totH2amt <> PartD.DB7_Second Then
                msg = String.Format("The entered amount Rs.{0} in PartD.DB7 Second does not match with Rs.{1} ( total DB7 entry amount of (H2) ). ", PartD.DB7_Second.ToString("F0"), totH2amt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(msg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
            End If
            ' DB7 Third to Sixth are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "110" _
                                    Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB7_Third >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB7 in (H2) as you have entered the amount Rs.{0} in PartD.DB7 Third. ", PartD.DB7_Third.ToString("F0"))
                ElseIf totH2amt <> PartD.DB7_Third Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB7 Third does not match with Rs.{1} ( total DB7 entry amount of (H2) ). ", PartD.DB7_Third.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "111" _
                                    Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB7_Fourth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB7 in (H2) as you have entered the amount Rs.{0} in PartD.DB7 Fourth. ", PartD.DB7_Fourth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB7_Fourth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB7 Fourth does not match with Rs.{1} ( total DB7 entry amount of (H2) ). ", PartD.DB7_Fourth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "112" _
                                    Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB7_Fifth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB7 in (H2) as you have entered the amount Rs.{0} in PartD.DB7 Fifth. ", PartD.DB7_Fifth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB7_Fifth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB7 Fifth does not match with Rs.{1} ( total DB7 entry amount of (H2) ). ", PartD.DB7_Fifth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
                ' This is the final check. With no exception along the way, a return that is not
                ' half-yearly has run all 90 blocks once each by this point, and a half-yearly
                ' return all 30.
                flist = (From c In PartH.HDocumentList Where c.ScheduleHead = "88" _
                                    Select c).ToList
                totH2amt = 0
                For Each H2 In flist
                    totH2amt += H2.ChallanAmount
                Next
                msg = ""
                If (flist Is Nothing OrElse flist.Count = 0) AndAlso PartD.DB7_Sixth >= 1 Then
                    msg = String.Format("Please enter Challan/SourceDocumentNumber for DB7 in (H2) as you have entered the amount Rs.{0} in PartD.DB7 Sixth. ", PartD.DB7_Sixth.ToString("F0"))
                ElseIf totH2amt <> PartD.DB7_Sixth Then
                    msg = String.Format("The entered amount Rs.{0} in PartD.DB7 Sixth does not match with Rs.{1} ( total DB7 entry amount of (H2) ). ", PartD.DB7_Sixth.ToString("F0"), totH2amt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(msg) Then

                    elist.Add(New clsValidateInfo(PartH, "H2", msg, ValidationResultType.Error))
                End If
            End If

        Catch ex As Exception
            ' Any exception is shown in a modal box and not rethrown. This includes the one
            ' Enumerable.Where raises when HDocumentList is Nothing. The caller learns that
            ' validation stopped early only through Handled.
            MessageBox.Show("PartD Doc Validate " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Handled is only ever set here, to False, after an exception. A normal run leaves the
            ' caller's value as it was. Entries added before the exception stay in elist, and
            ' every later check is skipped.
            Handled = False
        End Try
    End Sub

End Class
