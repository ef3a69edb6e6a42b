' Reconciles the amounts entered in PartE's E3 to E7 rows against the challan documents in
' PartH.HDocumentList, and adds an error to the caller's list for each slot that has no matching
' documents or whose challan total differs. Every slot runs the same steps. It selects documents
' by DepositaryBankBSRCode and by a SerialNo equal to the slot value, sums their ChallanAmount,
' then chooses between a missing-entry message and a mismatch message. When both parts exist, the
' First and Second slots of each row are checked; Third to Sixth are checked only when
' ReturnUnitPeriod is not HalfYearly. Exceptions are shown in a message box and set Handled to
' False.
Imports System.ComponentModel

Partial Public Class clsReturn
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Appends reconciliation errors to elist in place and never removes entries, so anything the
    ''' caller already collected stays ahead of these. New entries come out in slot order, from E3
    ''' First to E7 Sixth. Handled is written only when an exception is caught, so on normal
    ''' completion it keeps whatever value the caller passed in.
    ''' </summary>
    Private Sub PartEDocValidate(ByRef elist As List(Of clsValidateInfo), ByRef Handled As Boolean)
        ' Any exception raised inside, such as one from a query over HDocumentList, jumps to the
        ' handler below and skips every slot not yet checked.
        Try
            ' With either part absent nothing is compared: no errors are added and Handled is left
            ' unchanged.
            If PartE Is Nothing OrElse PartH Is Nothing Then Return

            ' eMsg holds the current slot's message; an empty string means the slot passed and
            ' nothing is added.
            Dim eMsg As String
            ' H2 is reassigned for every slot to a new list of the documents that matched that
            ' slot. Its Count decides between the missing-entry message and the mismatch message.
            Dim H2 As IList
            ' EntryAmt is shared by all slots and holds the sum of ChallanAmount for the current
            ' slot's matching documents.
            Dim EntryAmt As Double = 0

            'Validate H2: E3 First
            H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E3_First Select d).ToList
            ' A document counts for this slot only when its BSRCode equals DepositaryBankBSRCode
            ' and its SerialNo equals PartE.E3_First. That same PartE value is then the amount the
            ' total is compared with. Resetting the shared total first keeps earlier sums out of
            ' it.
            EntryAmt = 0
            For Each T As clsHDocuments In H2
                ' Example: two matching documents with ChallanAmount 300 and 150 leave EntryAmt at
                ' 450. With no matches the loop does not run and EntryAmt stays 0.
                EntryAmt = EntryAmt + T.ChallanAmount
            Next
            ' Clearing eMsg before each slot stops the previous slot's message from being added a
            ' second time under this one.
            eMsg = ""
            ' The missing-entry message needs both an empty match list and a slot value of at
            ' least 1. Example: E3_First = 500 with no matching documents gives "Please enter ...
            ' Rs.500". With E3_First = 0 and no matches this branch is skipped, the ElseIf
            ' compares 0 with 0, and nothing is reported.
            If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E3_First >= 1 Then
                ' "F0" prints the amount with no decimal places, so the message shows a
                ' whole-rupee figure.
                eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E3 in (H2) as you have entered the amount Rs.{0} in PartE.E3 First. ", PartE.E3_First.ToString("F0"))
            ElseIf EntryAmt <> PartE.E3_First Then
                ' Reached when matches exist or the slot value is below 1. The test is an exact
                ' Double comparison, so totals that differ by any fraction count as a mismatch.
                ' Example: E3_First = 500 against matched challans of 300 and 150 reports Rs.500
                ' against Rs.450.
                eMsg = String.Format("The entered amount Rs.{0} in PartE.E3 First does not match with Rs.{1} ( total E3 entry amount of (H2) ). ", PartE.E3_First.ToString("F0"), EntryAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(eMsg) Then
                ' The error is recorded against PartH with the key "H2" and severity Error, so it
                ' points at the document section even though the entered value sits in PartE.
                elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
            End If

            'Validate H2: E3 Second
            H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E3_Second Select d).ToList
            ' E3 Second repeats the First steps, with PartE.E3_Second as both the SerialNo filter
            ' and the expected total. The reset matters here because EntryAmt still holds the E3
            ' First sum.
            EntryAmt = 0
            For Each T As clsHDocuments In H2
                EntryAmt = EntryAmt + T.ChallanAmount
            Next
            eMsg = ""
            ' Example: E3_Second = 1200 and one document with the depositary BSR code, SerialNo
            ' 1200 and ChallanAmount 1200 give a count of 1 and an equal total, so neither branch
            ' sets a message.
            If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E3_Second >= 1 Then
                eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E3 in (H2) as you have entered the amount Rs.{0} in PartE.E3 Second. ", PartE.E3_Second.ToString("F0"))
            ElseIf EntryAmt <> PartE.E3_Second Then
                eMsg = String.Format("The entered amount Rs.{0} in PartE.E3 Second does not match with Rs.{1} ( total E3 entry amount of (H2) ). ", PartE.E3_Second.ToString("F0"), EntryAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(eMsg) Then
                ' Messages for First and Second are added independently, so a failure in one slot
                ' does not stop the next from being checked, and both may appear in elist.
                elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
            End If

            ' For HalfYearly returns only the First and Second E3 slots are reconciled, and Third
            ' to Sixth are ignored whatever they contain. Every other ReturnUnitPeriod value
            ' checks all six.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                'Validate H2: E3 Third
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E3_Third Select d).ToList
                ' E3 Third applies the same rule to PartE.E3_Third. Documents whose BSRCode
                ' differs from DepositaryBankBSRCode are excluded even when SerialNo matches, so
                ' they neither add to the total nor count as present.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E3_Third = 800 whose only document is filed under another BSR code
                ' leaves the list empty, so the missing-entry message is produced rather than a
                ' mismatch.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E3_Third >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E3 in (H2) as you have entered the amount Rs.{0} in PartE.E3 Third. ", PartE.E3_Third.ToString("F0"))
                ElseIf EntryAmt <> PartE.E3_Third Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E3 Third does not match with Rs.{1} ( total E3 entry amount of (H2) ). ", PartE.E3_Third.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    ' Each added entry is a new clsValidateInfo object, so two failing slots
                    ' produce two separate entries even when their messages are identical.
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E3 Fourth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E3_Fourth Select d).ToList
                ' When two slots hold the same value, the same documents are matched and summed
                ' for both. For example, if E3_Third and E3_Fourth are both 800, each is compared
                ' against the same total.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E3_Fourth = 2500 with matched challans of 1000, 1000 and 400 gives
                ' EntryAmt 2400, so the mismatch message reports Rs.2500 against Rs.2400.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E3_Fourth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E3 in (H2) as you have entered the amount Rs.{0} in PartE.E3 Fourth. ", PartE.E3_Fourth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E3_Fourth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E3 Fourth does not match with Rs.{1} ( total E3 entry amount of (H2) ). ", PartE.E3_Fourth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E3 Fifth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E3_Fifth Select d).ToList
                ' The reset and the clearing of eMsg before E3 Fifth keep the Fourth slot's total
                ' and message from carrying into this one.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E3_Fifth = 1 is the smallest value that triggers the missing-entry
                ' message when nothing matches. If challans do match, the value goes to the exact
                ' comparison instead.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E3_Fifth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E3 in (H2) as you have entered the amount Rs.{0} in PartE.E3 Fifth. ", PartE.E3_Fifth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E3_Fifth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E3 Fifth does not match with Rs.{1} ( total E3 entry amount of (H2) ). ", PartE.E3_Fifth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E3 Sixth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E3_Sixth Select d).ToList
                ' E3 Sixth is the last E3 slot inside the period gate. After it, control moves on
                ' to E4 First whether or not this block ran.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E3_Sixth = 750 with matches totalling 750 adds nothing. The same value
                ' with matches totalling 750.5 is reported, because the comparison is exact.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E3_Sixth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E3 in (H2) as you have entered the amount Rs.{0} in PartE.E3 Sixth. ", PartE.E3_Sixth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E3_Sixth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E3 Sixth does not match with Rs.{1} ( total E3 entry amount of (H2) ). ", PartE.E3_Sixth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If
            End If

            'Validate H2: E4 First
            H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E4_First Select d).ToList
            ' The E4 slots follow the E3 pattern against the same HDocumentList and the same
            ' DepositaryBankBSRCode filter. Only the PartE field and the "E4" label in the
            ' messages change.
            EntryAmt = 0
            For Each T As clsHDocuments In H2
                EntryAmt = EntryAmt + T.ChallanAmount
            Next
            eMsg = ""
            ' Example: E4_First = 3000 with no matching documents adds "Please enter
            ' Challan/SourceDocumentNumber for E4 ... Rs.3000 in PartE.E4 First".
            If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E4_First >= 1 Then
                eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E4 in (H2) as you have entered the amount Rs.{0} in PartE.E4 First. ", PartE.E4_First.ToString("F0"))
            ElseIf EntryAmt <> PartE.E4_First Then
                eMsg = String.Format("The entered amount Rs.{0} in PartE.E4 First does not match with Rs.{1} ( total E4 entry amount of (H2) ). ", PartE.E4_First.ToString("F0"), EntryAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(eMsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
            End If

            'Validate H2: E4 Second
            H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E4_Second Select d).ToList
            ' E4 Second uses PartE.E4_Second for both the filter and the comparison. The shared
            ' total still holds the E4 First sum until this reset.
            EntryAmt = 0
            For Each T As clsHDocuments In H2
                EntryAmt = EntryAmt + T.ChallanAmount
            Next
            eMsg = ""
            ' Example: E4_Second = 0 with one matched document of ChallanAmount 0 gives a count of
            ' 1 and a total of 0, so neither message is set.
            If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E4_Second >= 1 Then
                eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E4 in (H2) as you have entered the amount Rs.{0} in PartE.E4 Second. ", PartE.E4_Second.ToString("F0"))
            ElseIf EntryAmt <> PartE.E4_Second Then
                eMsg = String.Format("The entered amount Rs.{0} in PartE.E4 Second does not match with Rs.{1} ( total E4 entry amount of (H2) ). ", PartE.E4_Second.ToString("F0"), EntryAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(eMsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
            End If

            ' This is the same period gate as for E3: a HalfYearly return stops E4 after the
            ' Second slot.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                'Validate H2: E4 Third
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E4_Third Select d).ToList
                ' A document whose SerialNo equals several slot values, in any of E3 to E7, is
                ' summed separately into each of those slots.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E4_Third = 600 with matched challans of 200, 200 and 200 gives EntryAmt
                ' 600, so no message is set.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E4_Third >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E4 in (H2) as you have entered the amount Rs.{0} in PartE.E4 Third. ", PartE.E4_Third.ToString("F0"))
                ElseIf EntryAmt <> PartE.E4_Third Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E4 Third does not match with Rs.{1} ( total E4 entry amount of (H2) ). ", PartE.E4_Third.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E4 Fourth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E4_Fourth Select d).ToList
                ' E4 Fourth filters on PartE.E4_Fourth and starts its own total from zero.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E4_Fourth = 900 with one matched challan of 1000 has a count of 1, so
                ' the ElseIf applies and Rs.900 is reported against Rs.1000. A total above the
                ' entered value is treated the same as one below it.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E4_Fourth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E4 in (H2) as you have entered the amount Rs.{0} in PartE.E4 Fourth. ", PartE.E4_Fourth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E4_Fourth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E4 Fourth does not match with Rs.{1} ( total E4 entry amount of (H2) ). ", PartE.E4_Fourth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E4 Fifth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E4_Fifth Select d).ToList
                ' E4 Fifth runs only outside HalfYearly returns and repeats the filter, sum and
                ' compare steps for PartE.E4_Fifth.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E4_Fifth = 0.5 with no matches has a count of 0, but 0.5 is below 1, so
                ' control falls to the comparison. EntryAmt 0 differs from 0.5, so the mismatch
                ' message is used instead of the missing-entry one.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E4_Fifth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E4 in (H2) as you have entered the amount Rs.{0} in PartE.E4 Fifth. ", PartE.E4_Fifth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E4_Fifth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E4 Fifth does not match with Rs.{1} ( total E4 entry amount of (H2) ). ", PartE.E4_Fifth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E4 Sixth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E4_Sixth Select d).ToList
                ' E4 Sixth is the final E4 check; its reset keeps E4 Fifth's challans out of this
                ' total.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E4_Sixth = 4200 with matched challans of 4000 and 200 sums to 4200 and
                ' passes. If one of them were removed, the remaining 4000 would be reported
                ' against Rs.4200.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E4_Sixth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E4 in (H2) as you have entered the amount Rs.{0} in PartE.E4 Sixth. ", PartE.E4_Sixth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E4_Sixth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E4 Sixth does not match with Rs.{1} ( total E4 entry amount of (H2) ). ", PartE.E4_Sixth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If
            End If

            'Validate H2: E5 First
            H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E5_First Select d).ToList
            ' The E5 slots use PartE.E5_First to E5_Sixth in the same way, and their messages name
            ' E5.
            EntryAmt = 0
            For Each T As clsHDocuments In H2
                EntryAmt = EntryAmt + T.ChallanAmount
            Next
            eMsg = ""
            ' Example: E5_First = 150 with no document carrying SerialNo 150 under the depositary
            ' BSR code gives the missing-entry message for E5 First.
            If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E5_First >= 1 Then
                eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E5 in (H2) as you have entered the amount Rs.{0} in PartE.E5 First. ", PartE.E5_First.ToString("F0"))
            ElseIf EntryAmt <> PartE.E5_First Then
                eMsg = String.Format("The entered amount Rs.{0} in PartE.E5 First does not match with Rs.{1} ( total E5 entry amount of (H2) ). ", PartE.E5_First.ToString("F0"), EntryAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(eMsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
            End If

            'Validate H2: E5 Second
            H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E5_Second Select d).ToList
            ' E5 Second starts a fresh total for PartE.E5_Second; the E5 First sum would otherwise
            ' be added into it.
            EntryAmt = 0
            For Each T As clsHDocuments In H2
                EntryAmt = EntryAmt + T.ChallanAmount
            Next
            eMsg = ""
            ' Example: E5_Second = 10 with matched challans of 4 and 6 totals 10, so no message is
            ' added.
            If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E5_Second >= 1 Then
                eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E5 in (H2) as you have entered the amount Rs.{0} in PartE.E5 Second. ", PartE.E5_Second.ToString("F0"))
            ElseIf EntryAmt <> PartE.E5_Second Then
                eMsg = String.Format("The entered amount Rs.{0} in PartE.E5 Second does not match with Rs.{1} ( total E5 entry amount of (H2) ). ", PartE.E5_Second.ToString("F0"), EntryAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(eMsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
            End If

            ' A HalfYearly return ends E5 after the Second slot, in the same way as E3 and E4.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                'Validate H2: E5 Third
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E5_Third Select d).ToList
                ' E5 Third reconciles PartE.E5_Third against its matching challans and adds at
                ' most one entry.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Each slot adds at most one entry, because the If and ElseIf branches exclude
                ' each other and eMsg is set at most once.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E5_Third >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E5 in (H2) as you have entered the amount Rs.{0} in PartE.E5 Third. ", PartE.E5_Third.ToString("F0"))
                ElseIf EntryAmt <> PartE.E5_Third Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E5 Third does not match with Rs.{1} ( total E5 entry amount of (H2) ). ", PartE.E5_Third.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E5 Fourth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E5_Fourth Select d).ToList
                ' E5 Fourth repeats the steps for PartE.E5_Fourth.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E5_Fourth = 320 with one matched challan of 300 reports Rs.320 against
                ' Rs.300.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E5_Fourth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E5 in (H2) as you have entered the amount Rs.{0} in PartE.E5 Fourth. ", PartE.E5_Fourth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E5_Fourth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E5 Fourth does not match with Rs.{1} ( total E5 entry amount of (H2) ). ", PartE.E5_Fourth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E5 Fifth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E5_Fifth Select d).ToList
                ' E5 Fifth matches documents on PartE.E5_Fifth; its total starts at zero again.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' A negative slot value never meets the "at least 1" test, so with no matches it
                ' is reported as a mismatch against a total of 0.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E5_Fifth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E5 in (H2) as you have entered the amount Rs.{0} in PartE.E5 Fifth. ", PartE.E5_Fifth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E5_Fifth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E5 Fifth does not match with Rs.{1} ( total E5 entry amount of (H2) ). ", PartE.E5_Fifth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E5 Sixth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E5_Sixth Select d).ToList
                ' E5 Sixth is the last E5 slot and sits inside the period gate.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E5_Sixth = 0 with no matches passes silently, because 0 is below 1 and
                ' equals the empty total.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E5_Sixth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E5 in (H2) as you have entered the amount Rs.{0} in PartE.E5 Sixth. ", PartE.E5_Sixth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E5_Sixth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E5 Sixth does not match with Rs.{1} ( total E5 entry amount of (H2) ). ", PartE.E5_Sixth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If
            End If

            'Validate H2: E6 First
            H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E6_First Select d).ToList
            ' The E6 slots compare PartE.E6_First to E6_Sixth against the same documents, and
            ' their messages name E6.
            EntryAmt = 0
            For Each T As clsHDocuments In H2
                EntryAmt = EntryAmt + T.ChallanAmount
            Next
            eMsg = ""
            ' Example: E6_First = 2000 with no matching documents produces the E6 First
            ' missing-entry message with Rs.2000.
            If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E6_First >= 1 Then
                eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E6 in (H2) as you have entered the amount Rs.{0} in PartE.E6 First. ", PartE.E6_First.ToString("F0"))
            ElseIf EntryAmt <> PartE.E6_First Then
                eMsg = String.Format("The entered amount Rs.{0} in PartE.E6 First does not match with Rs.{1} ( total E6 entry amount of (H2) ). ", PartE.E6_First.ToString("F0"), EntryAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(eMsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
            End If

            'Validate H2: E6 Second
            H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E6_Second Select d).ToList
            ' E6 Second resets the shared total before summing matches for PartE.E6_Second.
            EntryAmt = 0
            For Each T As clsHDocuments In H2
                EntryAmt = EntryAmt + T.ChallanAmount
            Next
            eMsg = ""
            ' Example: E6_Second = 700 with matched challans of 350 and 350 totals 700, so nothing
            ' is added.
            If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E6_Second >= 1 Then
                eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E6 in (H2) as you have entered the amount Rs.{0} in PartE.E6 Second. ", PartE.E6_Second.ToString("F0"))
            ElseIf EntryAmt <> PartE.E6_Second Then
                eMsg = String.Format("The entered amount Rs.{0} in PartE.E6 Second does not match with Rs.{1} ( total E6 entry amount of (H2) ). ", PartE.E6_Second.ToString("F0"), EntryAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(eMsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
            End If

            ' Under HalfYearly, E6 also stops after the Second slot.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                'Validate H2: E6 Third
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E6_Third Select d).ToList
                ' E6 Third sums the challans whose SerialNo equals PartE.E6_Third.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E6_Third = 90 with matches totalling 95 reports Rs.90 against Rs.95.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E6_Third >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E6 in (H2) as you have entered the amount Rs.{0} in PartE.E6 Third. ", PartE.E6_Third.ToString("F0"))
                ElseIf EntryAmt <> PartE.E6_Third Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E6 Third does not match with Rs.{1} ( total E6 entry amount of (H2) ). ", PartE.E6_Third.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E6 Fourth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E6_Fourth Select d).ToList
                ' E6 Fourth repeats the filter and sum for PartE.E6_Fourth.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E6_Fourth = 5 with no matches gives the missing-entry message, because
                ' 5 is at least 1.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E6_Fourth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E6 in (H2) as you have entered the amount Rs.{0} in PartE.E6 Fourth. ", PartE.E6_Fourth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E6_Fourth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E6 Fourth does not match with Rs.{1} ( total E6 entry amount of (H2) ). ", PartE.E6_Fourth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E6 Fifth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E6_Fifth Select d).ToList
                ' E6 Fifth starts a fresh total for PartE.E6_Fifth.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' The missing-entry text names only the row (E6) and slot (Fifth); the SerialNo
                ' that was searched for is not in the message.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E6_Fifth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E6 in (H2) as you have entered the amount Rs.{0} in PartE.E6 Fifth. ", PartE.E6_Fifth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E6_Fifth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E6 Fifth does not match with Rs.{1} ( total E6 entry amount of (H2) ). ", PartE.E6_Fifth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E6 Sixth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E6_Sixth Select d).ToList
                ' E6 Sixth is the last E6 slot.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E6_Sixth = 1500 with matches of 1000 and 500 totals 1500 and passes.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E6_Sixth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E6 in (H2) as you have entered the amount Rs.{0} in PartE.E6 Sixth. ", PartE.E6_Sixth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E6_Sixth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E6 Sixth does not match with Rs.{1} ( total E6 entry amount of (H2) ). ", PartE.E6_Sixth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If
            End If

            'Validate H2: E7 First
            H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E7_First Select d).ToList
            ' The E7 slots are the last row checked, using PartE.E7_First to E7_Sixth, and their
            ' messages name E7.
            EntryAmt = 0
            For Each T As clsHDocuments In H2
                EntryAmt = EntryAmt + T.ChallanAmount
            Next
            eMsg = ""
            ' Example: E7_First = 250 with no matches produces the E7 First missing-entry message
            ' with Rs.250.
            If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E7_First >= 1 Then
                eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E7 in (H2) as you have entered the amount Rs.{0} in PartE.E7 First. ", PartE.E7_First.ToString("F0"))
            ElseIf EntryAmt <> PartE.E7_First Then
                eMsg = String.Format("The entered amount Rs.{0} in PartE.E7 First does not match with Rs.{1} ( total E7 entry amount of (H2) ). ", PartE.E7_First.ToString("F0"), EntryAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(eMsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
            End If

            'Validate H2: E7 Second
            H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E7_Second Select d).ToList
            ' E7 Second resets the total before summing matches for PartE.E7_Second.
            EntryAmt = 0
            For Each T As clsHDocuments In H2
                EntryAmt = EntryAmt + T.ChallanAmount
            Next
            eMsg = ""
            ' Example: E7_Second = 60 with a matched challan of 50 reports Rs.60 against Rs.50.
            If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E7_Second >= 1 Then
                eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E7 in (H2) as you have entered the amount Rs.{0} in PartE.E7 Second. ", PartE.E7_Second.ToString("F0"))
            ElseIf EntryAmt <> PartE.E7_Second Then
                eMsg = String.Format("The entered amount Rs.{0} in PartE.E7 Second does not match with Rs.{1} ( total E7 entry amount of (H2) ). ", PartE.E7_Second.ToString("F0"), EntryAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(eMsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
            End If

            ' This is the final period gate: under HalfYearly, E7 Third to Sixth are skipped and
            ' the method ends after E7 Second.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                'Validate H2: E7 Third
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E7_Third Select d).ToList
                ' E7 Third sums the challans whose SerialNo equals PartE.E7_Third.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E7_Third = 1000 with matched challans of 500 and 500 totals 1000, so
                ' nothing is added.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E7_Third >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E7 in (H2) as you have entered the amount Rs.{0} in PartE.E7 Third. ", PartE.E7_Third.ToString("F0"))
                ElseIf EntryAmt <> PartE.E7_Third Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E7 Third does not match with Rs.{1} ( total E7 entry amount of (H2) ). ", PartE.E7_Third.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E7 Fourth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E7_Fourth Select d).ToList
                ' E7 Fourth repeats the filter and sum for PartE.E7_Fourth.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E7_Fourth = 12 with no matches gives the missing-entry message for E7
                ' Fourth.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E7_Fourth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E7 in (H2) as you have entered the amount Rs.{0} in PartE.E7 Fourth. ", PartE.E7_Fourth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E7_Fourth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E7 Fourth does not match with Rs.{1} ( total E7 entry amount of (H2) ). ", PartE.E7_Fourth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E7 Fifth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E7_Fifth Select d).ToList
                ' E7 Fifth starts its own total for PartE.E7_Fifth.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E7_Fifth = 80 with matches totalling 0 is reported as Rs.80 against
                ' Rs.0, because the count is non-zero.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E7_Fifth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E7 in (H2) as you have entered the amount Rs.{0} in PartE.E7 Fifth. ", PartE.E7_Fifth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E7_Fifth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E7 Fifth does not match with Rs.{1} ( total E7 entry amount of (H2) ). ", PartE.E7_Fifth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If

                'Validate H2: E7 Sixth
                H2 = (From d In PartH.HDocumentList Where d.BSRCode = DepositaryBankBSRCode AndAlso d.SerialNo = PartE.E7_Sixth Select d).ToList
                ' E7 Sixth is the last slot overall; after it the method returns normally.
                EntryAmt = 0
                For Each T As clsHDocuments In H2
                    EntryAmt = EntryAmt + T.ChallanAmount
                Next
                eMsg = ""
                ' Example: E7_Sixth = 400 with one matched challan of 400 passes and adds nothing.
                If (H2 Is Nothing OrElse H2.Count = 0) AndAlso PartE.E7_Sixth >= 1 Then
                    eMsg = String.Format("Please enter Challan/SourceDocumentNumber for E7 in (H2) as you have entered the amount Rs.{0} in PartE.E7 Sixth. ", PartE.E7_Sixth.ToString("F0"))
                ElseIf EntryAmt <> PartE.E7_Sixth Then
                    eMsg = String.Format("The entered amount Rs.{0} in PartE.E7 Sixth does not match with Rs.{1} ( total E7 entry amount of (H2) ). ", PartE.E7_Sixth.ToString("F0"), EntryAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(eMsg) Then
                    ' This is the last possible entry, so a non-HalfYearly return can add up to
                    ' thirty errors in total.
                    elist.Add(New clsValidateInfo(PartH, "H2", eMsg, ValidationResultType.Error))
                End If
            End If

        Catch ex As Exception
            ' The message box shows the exception text after a fixed prefix. Entries already added
            ' to elist before the failure stay there.
            MessageBox.Show("PartE Doc Validate " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' Setting Handled to False is the only sign the caller gets that reconciliation
            ' stopped before the last slot.
            Handled = False
        End Try
    End Sub

End Class
