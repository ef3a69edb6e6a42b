Imports System.Data.SqlServerCe
Imports System.Globalization

Partial Public Class clsReturn
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' For each G section and each period, checks that the ChallanAmount values of the matching
    ''' PartH documents add up to the amount entered in PartG. Every failed check appends one Error
    ''' entry to elist. Entries already in elist are kept, so one call can add up to six errors per
    ''' section. The sections compared are G1 to G11, G13 to G15 and G17 to G20. Handled is written
    ''' only when an exception occurs; on a normal run it keeps the value the caller passed in.
    ''' </summary>
    Private Sub PartGDocValidate(ByRef elist As List(Of clsValidateInfo), ByRef Handled As Boolean)
        ' The whole reconciliation runs inside one Try, so the sections are not isolated from each
        ' other. An exception while querying G5, for example, skips G5 through G20 but keeps every
        ' entry already appended for G1 to G4.
        Try
            ' Without both parts there is nothing to reconcile. The method returns without adding
            ' any entries and leaves Handled unchanged.
            If PartG Is Nothing OrElse PartH Is Nothing Then
                ' Exit Sub leaves the Try normally, so no message box appears. Because nothing is
                ' added to elist, a caller sees the same result here as for a return in which
                ' every period reconciled.
                Exit Sub
            End If

            ' Holds at most one message at a time. Each block either sets it in one of two
            ' branches or leaves it empty, and the Add step reads it right away, so no text has to
            ' outlive its own block.
            Dim emsg As String
            ' Reused by every block. Each block replaces it with a fresh list before summing, so
            ' no documents carry over between periods or sections.
            Dim attList As IList
            ' Running total of one block only. Every block resets it to 0 before adding, otherwise
            ' the previous period's sum would be included.
            Dim txAmt As Double

            ' Starting value before the first query. The G1 First block sets it to 0 again just
            ' before its loop, as every later block does.
            txAmt = 0
            ' Period n of a section is matched through the document's Year_n field. For example, a
            ' document counts for the First period of G1 when its SectionCode is G1 and its Year_1
            ' equals the year of PartG.DeclarationDate. That year comes from the current culture's
            ' calendar, so the number being compared depends on the culture the program runs
            ' under. A document whose Year_1 and Year_2 both hold that year is counted in both
            ' periods. ToList fixes the matching set once, so the sum and the Count below read the
            ' same documents. If HDocumentList is Nothing, this line throws and control goes to
            ' the Catch.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G1 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' This reset sits between the query and the loop, so the G1 First total is built only
            ' from the documents the query has just selected.
            txAmt = 0
            ' Total of the period. It stays 0 when no document matches, which is the value the
            ' mismatch test compares against. Example: G1_First = 5000 with two matching documents
            ' of 3000 and 1500 gives txAmt = 4500. That produces the message "Rs.5000 ... does not
            ' match with Rs.4500".
            For Each doc As clsHDocuments In attList
                ' Each ChallanAmount is added in list order. Documents with an amount of 0 still
                ' count as documents: two of them give txAmt = 0 with a Count of 2, which sends
                ' the check below to the mismatch branch rather than to the missing-document
                ' message.
                txAmt += doc.ChallanAmount
            Next
            ' Cleared before each check so that an error text from the previous block is not added
            ' a second time for this one.
            emsg = ""
            ' The empty-list test comes before the mismatch test so that a period with no
            ' documents gets its own message instead of "does not match Rs.0". It fires only for
            ' amounts of 1 or more. With no documents, an entry of 0 passes because 0 = 0. An
            ' entry of 0.5, or a negative one, skips this branch and is reported by the mismatch
            ' branch as not matching Rs.0.
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G1_First >= 1) Then
                ' Reached only when the list is empty and G1_First is at least 1. F0 prints the
                ' entry as a whole number in the current culture, so 5000.75 appears as Rs.5001
                ' while the stored value keeps its decimals.
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G1 First. ", PartG.G1_First.ToString("F0"))
            ElseIf (Math.Round(txAmt, 2) <> Math.Round(PartG.G1_First, 2)) Then
                ' Both sides are rounded to two decimals before they are compared, so differences
                ' below a hundredth pass here. A total of 4500.004 against an entry of 4500 rounds
                ' to 4500 on both sides and adds no error. Every later block compares its two
                ' values without rounding.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G1 First does not match with Rs.{1} ( total G1 entry amount of (H2) ). ", PartG.G1_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            ' An empty emsg means this period reconciled. Only a non-empty text becomes a
            ' validation entry, so at most one error is added per period.
            If Not String.IsNullOrEmpty(emsg) Then
                ' Every error is attached to PartH under the "H2" key, never to PartG, whichever
                ' side holds the wrong figure.
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period: documents whose Year_2 equals the declaration year, compared with
            ' G1_Second. This runs for every return period type.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G1 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' Fresh total for G1 Second. Without this reset the G1 First sum would be carried in,
            ' and the Second check would compare against both periods added together.
            txAmt = 0
            ' attList is declared as a non-generic IList, so each item is converted to
            ' clsHDocuments as the loop reads it.
            For Each doc As clsHDocuments In attList
                ' Example: Year_2 documents of 2500 and 2500 give txAmt = 5000, which matches a
                ' G1_Second of 5000 and adds no entry.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            ' Example: there are no matching documents and G1_Second = 0. The amount condition
            ' fails, the ElseIf compares 0 with 0, emsg stays empty, and an unused period adds
            ' nothing.
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G1_Second >= 1) Then
                ' The text names the PartG field and the period. It is the only place where the
                ' section and period appear, because every entry carries the same PartH object and
                ' key.
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G1 Second. ", PartG.G1_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G1_Second) Then
                ' This comparison has no rounding step, so the total and the entry must be exactly
                ' equal. With G1_Second = 0 and one matching document of 1200, this line builds
                ' the message with Rs.0 and Rs.1200.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G1 Second does not match with Rs.{1} ( total G1 entry amount of (H2) ). ", PartG.G1_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                ' Appended after any G1 First entry. elist therefore ends up ordered by section
                ' and then by period, in the order these blocks run.
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Half-yearly returns are checked for the First and Second periods only. For those
            ' returns the Third to Sixth checks of G1 are skipped, so the G1_Third to G1_Sixth
            ' values are never compared, and neither are documents that match only through Year_3
            ' to Year_6.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                ' Third period: Year_3 compared with G1_Third. From here on the checks run only
                ' for returns that are not half-yearly.
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G1 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                ' Because this block lies inside the guard, a half-yearly run never reaches this
                ' reset. On such a run txAmt keeps the G1 Second total until the G2 block resets
                ' it.
                txAmt = 0
                ' The query uses And rather than AndAlso, so Year_3 is compared with the
                ' declaration year even for documents of other sections. Only documents that pass
                ' both tests reach this loop.
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G1_Third >= 1) Then
                    ' Example: G1_Third = 800, and no G1 document has the declaration year in
                    ' Year_3. This message is produced and shows Rs.800.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G1 Third. ", PartG.G1_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G1_Third) Then
                    ' Example: G1_Third = 800 with Year_3 documents of 500 and 200 gives txAmt =
                    ' 700, so this message shows Rs.800 against Rs.700.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G1 Third does not match with Rs.{1} ( total G1 entry amount of (H2) ). ", PartG.G1_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                ' Fourth period: Year_4 compared with G1_Fourth.
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G1 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                ' A G1 document whose Year_4 holds a different year adds nothing here. It counts
                ' in a G1 period only where one of its Year fields equals the declaration year,
                ' and in no period otherwise.
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                ' Example: G1_Fourth = 0 with one Year_4 document of 300. The list is not empty,
                ' so this branch is skipped and the ElseIf reports Rs.0 against Rs.300.
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G1_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G1 Fourth. ", PartG.G1_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G1_Fourth) Then
                    ' Both figures pass through F0. An entry of 4500.4 against a total of 4500 is
                    ' therefore shown as Rs.4500 against Rs.4500, although the comparison treated
                    ' the two values as different.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G1 Fourth does not match with Rs.{1} ( total G1 entry amount of (H2) ). ", PartG.G1_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                ' Fifth period: Year_5 compared with G1_Fifth.
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G1 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                ' Negative ChallanAmount values are summed as they are: Year_5 documents of 3000
                ' and -500 give txAmt = 2500.
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                ' Any document in the list skips this branch, whatever its amount. The
                ' missing-document message therefore appears only when the selection is empty.
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G1_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G1 Fifth. ", PartG.G1_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G1_Fifth) Then
                    ' Example: with the 3000 and -500 documents, G1_Fifth = 2500 matches and adds
                    ' nothing. With G1_Fifth = 3000, this line builds the message with Rs.3000
                    ' against Rs.2500.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G1 Fifth does not match with Rs.{1} ( total G1 entry amount of (H2) ). ", PartG.G1_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                ' Sixth period: Year_6 compared with G1_Sixth. This is the last period any section
                ' checks.
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G1 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                ' Last G1 total. After this block, control leaves the guard, and the G2 block
                ' resets txAmt before it uses it again.
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                ' The Sixth period is reached for every ReturnUnitPeriod except HalfYearly, so
                ' G1_Sixth is compared for all other return types.
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G1_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G1 Sixth. ", PartG.G1_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G1_Sixth) Then
                    ' Example: G1_Sixth = 100 with one Year_6 document of 90 gives txAmt = 90 and
                    ' this message with Rs.100 against Rs.90.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G1 Sixth does not match with Rs.{1} ( total G1 entry amount of (H2) ). ", PartG.G1_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If
            ' G2 uses the same six-period pattern, with SectionCode G2 and the fields G2_First to
            ' G2_Sixth. The first two periods are always checked.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G2 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' This reset discards whatever G1 total was left over. That is the G1 Second total on
            ' half-yearly runs and the G1 Sixth total otherwise.
            txAmt = 0
            ' GetYear runs inside the Where condition, so it is evaluated once for each document
            ' in HDocumentList rather than once per query. The declaration year is worked out
            ' again in every block.
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            ' Example: G2_First = 1500, and no G2 document has the declaration year in Year_1.
            ' This gives "Please enter Challan/SourceDocumentNumber for G2 in (H2) as you have
            ' entered the amount Rs.1500 in PartG.G2 First."
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G2_First >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G2 in (H2) as you have entered the amount Rs.{0} in PartG.G2 First. ", PartG.G2_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G2_First) Then
                ' Example: G2_First = 1500 with Year_1 documents of 1000 and 600 gives txAmt =
                ' 1600, so this message reports Rs.1500 against Rs.1600. A total above the entry
                ' fails the same way as a total below it.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G2 First does not match with Rs.{1} ( total G2 entry amount of (H2) ). ", PartG.G2_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                ' elist must already exist. If the caller passes Nothing, the first failing check
                ' throws here, and the Catch ends every later check.
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G2. A G1 document whose Year_2 matches is still left out here,
            ' because SectionCode must equal G2.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G2 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G2_Second >= 1) Then
                ' F0 rounds the entry to a whole number in the text, so 1999.6 in G2_Second is
                ' shown as Rs.2000.
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G2 in (H2) as you have entered the amount Rs.{0} in PartG.G2 Second. ", PartG.G2_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G2_Second) Then
                ' Example: G2_Second = 0.4 with no documents skips the first branch and fails here
                ' against 0. Both figures are printed as Rs.0, because F0 rounds 0.4 down.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G2 Second does not match with Rs.{1} ( total G2 entry amount of (H2) ). ", PartG.G2_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            ' On half-yearly runs, the next entry after this one, if any, comes from G3 First,
            ' because the guard below skips G2 Third to Sixth.
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' The half-yearly rule is repeated as a separate guard in every section. Changing
            ' which periods apply to a return type means changing all of these guards.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                ' Every block uses the same query shape, and only the enum member and the Year
                ' field change. A change to the matching rule has to be made in each of the 108
                ' queries.
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G2 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G2_Third >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G2 in (H2) as you have entered the amount Rs.{0} in PartG.G2 Third. ", PartG.G2_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G2_Third) Then
                    ' Example: G2_Third = 2000 with one Year_3 document of 2000.6 fails, because
                    ' nothing is rounded. F0 then prints Rs.2000 against Rs.2001.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G2 Third does not match with Rs.{1} ( total G2 entry amount of (H2) ). ", PartG.G2_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G2 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G2_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G2 in (H2) as you have entered the amount Rs.{0} in PartG.G2 Fourth. ", PartG.G2_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G2_Fourth) Then
                    ' Example: G2_Fourth = 350 with Year_4 documents of 100, 100 and 100 gives
                    ' txAmt = 300 and reports Rs.350 against Rs.300.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G2 Fourth does not match with Rs.{1} ( total G2 entry amount of (H2) ). ", PartG.G2_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                ' All four later periods of G2 share the single evaluation of the guard above. In
                ' a given run they are either all checked or all skipped.
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G2 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G2_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G2 in (H2) as you have entered the amount Rs.{0} in PartG.G2 Fifth. ", PartG.G2_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G2_Fifth) Then
                    ' Example: G2_Fifth = 10000 with Year_5 documents of 6000 and 4000 gives txAmt
                    ' = 10000, so neither branch fires.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G2 Fifth does not match with Rs.{1} ( total G2 entry amount of (H2) ). ", PartG.G2_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G2 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                ' Example: G2_Sixth = 50 with no Year_6 documents of G2 takes this branch, and the
                ' message prints Rs.50.
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G2_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G2 in (H2) as you have entered the amount Rs.{0} in PartG.G2 Sixth. ", PartG.G2_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G2_Sixth) Then
                    ' Example: G2_Sixth = 50 with Year_6 documents totalling 60 reports Rs.50
                    ' against Rs.60.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G2 Sixth does not match with Rs.{1} ( total G2 entry amount of (H2) ). ", PartG.G2_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If


            ' G3: documents with SectionCode G3 against G3_First to G3_Sixth, with periods matched
            ' through Year_1 to Year_6.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G3 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            ' Only documents whose SectionCode is G3 are summed here. Documents whose section code
            ' is not one of the eighteen tested in this method never reach any loop in it.
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G3_First >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G3 in (H2) as you have entered the amount Rs.{0} in PartG.G3 First. ", PartG.G3_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G3_First) Then
                ' Example: G3_First = 0 with one Year_1 document of 1200 gives "The entered amount
                ' Rs.0 in PartG.G3 First does not match with Rs.1200 ( total G3 entry amount of
                ' (H2) )." Documents that have no PartG amount are reported through this branch.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G3 First does not match with Rs.{1} ( total G3 entry amount of (H2) ). ", PartG.G3_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Year_2 is the only field that places a G3 document in this period. Its Year_1 value
            ' plays no part here.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G3 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            ' Example: two Year_2 documents of 0 give a Count of 2 and txAmt = 0. With G3_Second =
            ' 700, this branch is skipped and the ElseIf reports Rs.700 against Rs.0.
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G3_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G3 in (H2) as you have entered the amount Rs.{0} in PartG.G3 Second. ", PartG.G3_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G3_Second) Then
                emsg = String.Format("The entered amount Rs.{0} in PartG.G3 Second does not match with Rs.{1} ( total G3 entry amount of (H2) ). ", PartG.G3_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Periods Three to Six of G3 are compared only when the return is not half-yearly.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G3 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                ' Example: G3_Third = 1 with no Year_3 documents meets the threshold exactly, so
                ' it takes this branch and prints Rs.1.
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G3_Third >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G3 in (H2) as you have entered the amount Rs.{0} in PartG.G3 Third. ", PartG.G3_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G3_Third) Then
                    ' Example: G3_Third = 4000 with one Year_3 document of 4000 matches exactly
                    ' and adds nothing. A second document of 250 would make this message read
                    ' Rs.4000 against Rs.4250.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G3 Third does not match with Rs.{1} ( total G3 entry amount of (H2) ). ", PartG.G3_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G3 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                ' Example: G3_Fourth = 900 with no G3 document whose Year_4 holds the declaration
                ' year. The list is empty and 900 is at least 1, so the missing-document text is
                ' used.
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G3_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G3 in (H2) as you have entered the amount Rs.{0} in PartG.G3 Fourth. ", PartG.G3_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G3_Fourth) Then
                    ' Example: G3_Fourth = 900 with Year_4 documents of 450 and 450 sums to 900
                    ' and passes. With a single document of 450, this line reports Rs.900 against
                    ' Rs.450.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G3 Fourth does not match with Rs.{1} ( total G3 entry amount of (H2) ). ", PartG.G3_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G3 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G3_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G3 in (H2) as you have entered the amount Rs.{0} in PartG.G3 Fifth. ", PartG.G3_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G3_Fifth) Then
                    ' Example: G3_Fifth = 120 with Year_5 documents of 100 and 30 gives txAmt =
                    ' 130 and reports Rs.120 against Rs.130.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G3 Fifth does not match with Rs.{1} ( total G3 entry amount of (H2) ). ", PartG.G3_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G3 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G3_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G3 in (H2) as you have entered the amount Rs.{0} in PartG.G3 Sixth. ", PartG.G3_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G3_Sixth) Then
                    ' Example: G3_Sixth = 5 with one Year_6 document of 5 matches. A document of
                    ' 5.2 instead would fail here, and F0 would print both figures as Rs.5.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G3 Sixth does not match with Rs.{1} ( total G3 entry amount of (H2) ). ", PartG.G3_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If


            ' G4: documents with SectionCode G4 against G4_First to G4_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G4 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' Example: G4 Year_1 documents of 1250.50 and 749.50 sum to 2000, which equals a
                ' G4_First of 2000, so this period adds nothing.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G4_First >= 1) Then
                ' Example: G4_First = 2000 with no G4 Year_1 documents gives "Please enter
                ' Challan/SourceDocumentNumber for G4 in (H2) as you have entered the amount
                ' Rs.2000 in PartG.G4 First."
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G4 in (H2) as you have entered the amount Rs.{0} in PartG.G4 First. ", PartG.G4_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G4_First) Then
                ' The argument order fixes which figure appears where: {0} is the PartG entry and
                ' {1} is the summed document total.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G4 First does not match with Rs.{1} ( total G4 entry amount of (H2) ). ", PartG.G4_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Year_2 decides membership here. A G4 document that holds the declaration year in
            ' Year_1 only was counted in the block above and is not counted again.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G4 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G4_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G4 in (H2) as you have entered the amount Rs.{0} in PartG.G4 Second. ", PartG.G4_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G4_Second) Then
                ' Example: G4_Second = 600 with one Year_2 document of 6000 reports Rs.600 against
                ' Rs.6000.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G4 Second does not match with Rs.{1} ( total G4 entry amount of (H2) ). ", PartG.G4_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G4's later periods are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G4 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G4_Third >= 1) Then
                    ' Example: G4_Third = 1200 and an empty Year_3 selection take this branch, so
                    ' the text asks for documents and shows Rs.1200.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G4 in (H2) as you have entered the amount Rs.{0} in PartG.G4 Third. ", PartG.G4_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G4_Third) Then
                    ' Example: G4_Third = 1200 with Year_3 documents of 1000 and 100 gives 1100
                    ' and reports Rs.1200 against Rs.1100.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G4 Third does not match with Rs.{1} ( total G4 entry amount of (H2) ). ", PartG.G4_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G4 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G4_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G4 in (H2) as you have entered the amount Rs.{0} in PartG.G4 Fourth. ", PartG.G4_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G4_Fourth) Then
                    ' Example: G4_Fourth = 75 with Year_4 documents of 25, 25 and 20 gives 70 and
                    ' reports Rs.75 against Rs.70.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G4 Fourth does not match with Rs.{1} ( total G4 entry amount of (H2) ). ", PartG.G4_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G4 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G4_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G4 in (H2) as you have entered the amount Rs.{0} in PartG.G4 Fifth. ", PartG.G4_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G4_Fifth) Then
                    ' Example: G4_Fifth = 0 with a Year_5 document of -40 gives txAmt = -40 and
                    ' reports Rs.0 against Rs.-40. The sign comes from the current culture.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G4 Fifth does not match with Rs.{1} ( total G4 entry amount of (H2) ). ", PartG.G4_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G4 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G4_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G4 in (H2) as you have entered the amount Rs.{0} in PartG.G4 Sixth. ", PartG.G4_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G4_Sixth) Then
                    ' Example: G4_Sixth = 333 with Year_6 documents of 111, 111 and 111 gives 333
                    ' and adds no entry.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G4 Sixth does not match with Rs.{1} ( total G4 entry amount of (H2) ). ", PartG.G4_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If


            ' G5: documents with SectionCode G5 against G5_First to G5_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G5 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' Each section starts from an empty selection. G5 documents are never mixed with
                ' G4 documents, because the query tests SectionCode for equality with G5.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G5_First >= 1) Then
                ' Example: G5_First = 2500 with no G5 document whose Year_1 holds the declaration
                ' year gives "Please enter Challan/SourceDocumentNumber for G5 in (H2) as you have
                ' entered the amount Rs.2500 in PartG.G5 First."
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G5 in (H2) as you have entered the amount Rs.{0} in PartG.G5 First. ", PartG.G5_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G5_First) Then
                ' Example: G5_First = 2500 with Year_1 documents of 2000 and 400 gives 2400, so
                ' this message reports Rs.2500 against Rs.2400.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G5 First does not match with Rs.{1} ( total G5 entry amount of (H2) ). ", PartG.G5_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Missing documents are reported per period, not per section. If G5 has amounts in
            ' both First and Second and no documents at all, two separate entries are appended.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G5 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G5_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G5 in (H2) as you have entered the amount Rs.{0} in PartG.G5 Second. ", PartG.G5_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G5_Second) Then
                ' Example: G5_Second = 10 with one Year_2 document of 100 gives Rs.10 against
                ' Rs.100.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G5 Second does not match with Rs.{1} ( total G5 entry amount of (H2) ). ", PartG.G5_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G5's Third to Sixth periods apply only to returns that are not half-yearly.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G5 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G5_Third >= 1) Then
                    ' Example: G5_Third = 450 and no Year_3 documents of G5 take this branch with
                    ' Rs.450.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G5 in (H2) as you have entered the amount Rs.{0} in PartG.G5 Third. ", PartG.G5_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G5_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G5 Third does not match with Rs.{1} ( total G5 entry amount of (H2) ). ", PartG.G5_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G5 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G5_Fourth >= 1) Then
                    ' Example: G5_Fourth = 1 and an empty Year_4 selection take this branch,
                    ' because 1 meets the threshold of at least 1.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G5 in (H2) as you have entered the amount Rs.{0} in PartG.G5 Fourth. ", PartG.G5_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G5_Fourth) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G5 Fourth does not match with Rs.{1} ( total G5 entry amount of (H2) ). ", PartG.G5_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G5 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G5_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G5 in (H2) as you have entered the amount Rs.{0} in PartG.G5 Fifth. ", PartG.G5_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G5_Fifth) Then
                    ' Example: G5_Fifth = 900 with Year_5 documents of 300, 300 and 299 gives 899
                    ' and reports Rs.900 against Rs.899.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G5 Fifth does not match with Rs.{1} ( total G5 entry amount of (H2) ). ", PartG.G5_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G5 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G5_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G5 in (H2) as you have entered the amount Rs.{0} in PartG.G5 Sixth. ", PartG.G5_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G5_Sixth) Then
                    ' Example: G5_Sixth = 0 with one Year_6 document of 250 takes this branch and
                    ' reports Rs.0 against Rs.250, although the entry itself was left at zero.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G5 Sixth does not match with Rs.{1} ( total G5 entry amount of (H2) ). ", PartG.G5_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If

            ' G6: documents with SectionCode G6 against G6_First to G6_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G6 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' Reset before the G6 sum. Skipped half-yearly blocks never touch txAmt, so without
            ' this line the G5 Second total would leak into G6 on such runs.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' Any document that is Nothing makes the query above throw when it reads
                ' SectionCode, so this loop runs only over real documents.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G6_First >= 1) Then
                ' Example: G6_First = 3000 with no G6 Year_1 documents gives "Please enter
                ' Challan/SourceDocumentNumber for G6 in (H2) as you have entered the amount
                ' Rs.3000 in PartG.G6 First."
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G6 in (H2) as you have entered the amount Rs.{0} in PartG.G6 First. ", PartG.G6_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G6_First) Then
                ' Example: G6_First = 3000 with Year_1 documents of 1500 and 1500 sums to 3000, so
                ' the ElseIf is false and nothing is built.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G6 First does not match with Rs.{1} ( total G6 entry amount of (H2) ). ", PartG.G6_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G6. The selection is rebuilt from the whole document list, so the
            ' order of documents in HDocumentList only affects the order in which amounts are
            ' added.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G6 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G6_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G6 in (H2) as you have entered the amount Rs.{0} in PartG.G6 Second. ", PartG.G6_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G6_Second) Then
                ' Example: G6_Second = 780 with Year_2 documents of 390 and 400 gives 790 and
                ' reports Rs.780 against Rs.790.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G6 Second does not match with Rs.{1} ( total G6 entry amount of (H2) ). ", PartG.G6_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G6's Third to Sixth periods are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G6 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G6_Third >= 1) Then
                    ' Example: G6_Third = 60 with no Year_3 documents of G6 gives the
                    ' missing-document text with Rs.60.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G6 in (H2) as you have entered the amount Rs.{0} in PartG.G6 Third. ", PartG.G6_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G6_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G6 Third does not match with Rs.{1} ( total G6 entry amount of (H2) ). ", PartG.G6_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G6 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G6_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G6 in (H2) as you have entered the amount Rs.{0} in PartG.G6 Fourth. ", PartG.G6_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G6_Fourth) Then
                    ' Example: G6_Fourth = 100 with Year_4 documents of 50 and 49 gives 99 and
                    ' reports Rs.100 against Rs.99.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G6 Fourth does not match with Rs.{1} ( total G6 entry amount of (H2) ). ", PartG.G6_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G6 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G6_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G6 in (H2) as you have entered the amount Rs.{0} in PartG.G6 Fifth. ", PartG.G6_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G6_Fifth) Then
                    ' Example: G6_Fifth = 1500 with one Year_5 document of 1500 matches, and this
                    ' line is not reached.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G6 Fifth does not match with Rs.{1} ( total G6 entry amount of (H2) ). ", PartG.G6_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G6 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G6_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G6 in (H2) as you have entered the amount Rs.{0} in PartG.G6 Sixth. ", PartG.G6_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G6_Sixth) Then
                    ' Example: G6_Sixth = 20 with Year_6 documents of 10, 5 and 4 gives 19 and
                    ' reports Rs.20 against Rs.19.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G6 Sixth does not match with Rs.{1} ( total G6 entry amount of (H2) ). ", PartG.G6_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If

            ' G7: documents with SectionCode G7 against G7_First to G7_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G7 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' The G7 total starts from zero. The entries added so far stay in elist; nothing in
            ' this method removes or replaces an entry.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' The sum uses only ChallanAmount. Other fields of the document play no part in
                ' the comparison apart from SectionCode and the Year field of this period.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G7_First >= 1) Then
                ' Example: G7_First = 4200 with no G7 Year_1 documents gives "Please enter
                ' Challan/SourceDocumentNumber for G7 in (H2) as you have entered the amount
                ' Rs.4200 in PartG.G7 First."
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G7 in (H2) as you have entered the amount Rs.{0} in PartG.G7 First. ", PartG.G7_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G7_First) Then
                ' Example: G7_First = 4200 with Year_1 documents of 4000 and 300 gives 4300,
                ' reported as Rs.4200 against Rs.4300.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G7 First does not match with Rs.{1} ( total G7 entry amount of (H2) ). ", PartG.G7_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G7. The same document list is queried again from the start, so a
            ' document found for G7 First can be found here too if its Year_2 also matches.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G7 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G7_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G7 in (H2) as you have entered the amount Rs.{0} in PartG.G7 Second. ", PartG.G7_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G7_Second) Then
                ' Example: G7_Second = 0.6 with one Year_2 document of 0.6 matches exactly and
                ' adds nothing, although F0 would print both figures as Rs.1.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G7 Second does not match with Rs.{1} ( total G7 entry amount of (H2) ). ", PartG.G7_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G7's later periods are compared only for returns that are not half-yearly.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G7 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G7_Third >= 1) Then
                    ' Example: G7_Third = 5000 with an empty Year_3 selection takes this branch
                    ' with Rs.5000.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G7 in (H2) as you have entered the amount Rs.{0} in PartG.G7 Third. ", PartG.G7_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G7_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G7 Third does not match with Rs.{1} ( total G7 entry amount of (H2) ). ", PartG.G7_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G7 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G7_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G7 in (H2) as you have entered the amount Rs.{0} in PartG.G7 Fourth. ", PartG.G7_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G7_Fourth) Then
                    ' Example: G7_Fourth = 250 with Year_4 documents of 125 and 125 sums to 250
                    ' and passes. A third document of 10 would make this message read Rs.250
                    ' against Rs.260.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G7 Fourth does not match with Rs.{1} ( total G7 entry amount of (H2) ). ", PartG.G7_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G7 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G7_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G7 in (H2) as you have entered the amount Rs.{0} in PartG.G7 Fifth. ", PartG.G7_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G7_Fifth) Then
                    ' Example: G7_Fifth = 1000 with one Year_5 document of 900 reports Rs.1000
                    ' against Rs.900.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G7 Fifth does not match with Rs.{1} ( total G7 entry amount of (H2) ). ", PartG.G7_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G7 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G7_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G7 in (H2) as you have entered the amount Rs.{0} in PartG.G7 Sixth. ", PartG.G7_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G7_Sixth) Then
                    ' Example: G7_Sixth = 300 with Year_6 documents of 100, 100 and 100 gives 300
                    ' and no entry.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G7 Sixth does not match with Rs.{1} ( total G7 entry amount of (H2) ). ", PartG.G7_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If

            ' G8: documents with SectionCode G8 against G8_First to G8_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G8 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' Start of the G8 total. Up to this point the run has appended at most 42 entries, or
            ' 14 on a half-yearly return: six or two for each of G1 to G7.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' Example: G8 Year_1 documents of 700, 200 and 100 give txAmt = 1000.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G8_First >= 1) Then
                ' Example: G8_First = 1000 with no G8 Year_1 documents gives "Please enter
                ' Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount
                ' Rs.1000 in PartG.G8 First."
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G8 First. ", PartG.G8_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G8_First) Then
                ' Example: G8_First = 1000 with the 700, 200 and 100 documents matches and adds
                ' nothing. With G8_First = 1100, this line reports Rs.1100 against Rs.1000.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G8 First does not match with Rs.{1} ( total G8 entry amount of (H2) ). ", PartG.G8_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G8. The declaration year is taken from PartG.DeclarationDate on
            ' every call, so changing that date changes which documents fall into every period.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G8 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G8_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G8 Second. ", PartG.G8_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G8_Second) Then
                ' Example: G8_Second = 2000 with Year_2 documents of 1000 and 1001 gives 2001 and
                ' reports Rs.2000 against Rs.2001.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G8 Second does not match with Rs.{1} ( total G8 entry amount of (H2) ). ", PartG.G8_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G8's Third to Sixth periods are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G8 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G8_Third >= 1) Then
                    ' Example: G8_Third = 15 with no Year_3 documents of G8 takes this branch and
                    ' prints Rs.15.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G8 Third. ", PartG.G8_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G8_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G8 Third does not match with Rs.{1} ( total G8 entry amount of (H2) ). ", PartG.G8_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G8 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G8_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G8 Fourth. ", PartG.G8_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G8_Fourth) Then
                    ' Example: G8_Fourth = 640 with Year_4 documents of 320 and 310 gives 630 and
                    ' reports Rs.640 against Rs.630.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G8 Fourth does not match with Rs.{1} ( total G8 entry amount of (H2) ). ", PartG.G8_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G8 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G8_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G8 Fifth. ", PartG.G8_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G8_Fifth) Then
                    ' Example: G8_Fifth = 0 with Year_5 documents of 100 and -100 gives txAmt = 0.
                    ' The list is not empty but 0 equals 0, so no entry is added.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G8 Fifth does not match with Rs.{1} ( total G8 entry amount of (H2) ). ", PartG.G8_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G8 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G8_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G8 Sixth. ", PartG.G8_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G8_Sixth) Then
                    ' Example: G8_Sixth = 80 with one Year_6 document of 8 reports Rs.80 against
                    ' Rs.8.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G8 Sixth does not match with Rs.{1} ( total G8 entry amount of (H2) ). ", PartG.G8_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If

            ' G9: documents with SectionCode G9 against G9_First to G9_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G9 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' G9 reuses the same variables as every section. Because each block resets txAmt and
            ' clears emsg before use, the blocks can be reordered without one reading the values
            ' of another.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G9_First >= 1) Then
                ' Example: G9_First = 1800 with no G9 Year_1 documents gives "Please enter
                ' Challan/SourceDocumentNumber for G9 in (H2) as you have entered the amount
                ' Rs.1800 in PartG.G9 First."
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G9 in (H2) as you have entered the amount Rs.{0} in PartG.G9 First. ", PartG.G9_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G9_First) Then
                ' Example: G9_First = 1800 with Year_1 documents of 900 and 800 gives 1700,
                ' reported as Rs.1800 against Rs.1700.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G9 First does not match with Rs.{1} ( total G9 entry amount of (H2) ). ", PartG.G9_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G9. Documents with a matching Year_2 but another SectionCode, such
            ' as G10, are filtered out here and checked only in their own section.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G9 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G9_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G9 in (H2) as you have entered the amount Rs.{0} in PartG.G9 Second. ", PartG.G9_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G9_Second) Then
                ' Example: G9_Second = 0 with no documents passes, while G9_Second = 0 with a
                ' Year_2 document of 1 is reported here as Rs.0 against Rs.1.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G9 Second does not match with Rs.{1} ( total G9 entry amount of (H2) ). ", PartG.G9_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G9's later periods are compared only for returns that are not half-yearly.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G9 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G9_Third >= 1) Then
                    ' Example: G9_Third = 999 with an empty Year_3 selection takes this branch
                    ' with Rs.999.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G9 in (H2) as you have entered the amount Rs.{0} in PartG.G9 Third. ", PartG.G9_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G9_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G9 Third does not match with Rs.{1} ( total G9 entry amount of (H2) ). ", PartG.G9_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G9 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G9_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G9 in (H2) as you have entered the amount Rs.{0} in PartG.G9 Fourth. ", PartG.G9_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G9_Fourth) Then
                    ' Example: G9_Fourth = 400 with Year_4 documents of 200, 100 and 100 gives 400
                    ' and adds nothing.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G9 Fourth does not match with Rs.{1} ( total G9 entry amount of (H2) ). ", PartG.G9_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G9 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G9_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G9 in (H2) as you have entered the amount Rs.{0} in PartG.G9 Fifth. ", PartG.G9_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G9_Fifth) Then
                    ' Example: G9_Fifth = 60 with Year_5 documents of 30 and 31 gives 61 and
                    ' reports Rs.60 against Rs.61.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G9 Fifth does not match with Rs.{1} ( total G9 entry amount of (H2) ). ", PartG.G9_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G9 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G9_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G9 in (H2) as you have entered the amount Rs.{0} in PartG.G9 Sixth. ", PartG.G9_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G9_Sixth) Then
                    ' Example: G9_Sixth = 2500 with one Year_6 document of 2400 reports Rs.2500
                    ' against Rs.2400.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G9 Sixth does not match with Rs.{1} ( total G9 entry amount of (H2) ). ", PartG.G9_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If

            ' G10: documents with SectionCode G10 against G10_First to G10_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G10 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' First G10 total. The enum member in the query above must match the PartG fields read
            ' below, because the two are tied together only by being written in the same block.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G10_First >= 1) Then
                ' Example: G10_First = 1100 with no G10 Year_1 documents gives "Please enter
                ' Challan/SourceDocumentNumber for G10 in (H2) as you have entered the amount
                ' Rs.1100 in PartG.G10 First."
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G10 in (H2) as you have entered the amount Rs.{0} in PartG.G10 First. ", PartG.G10_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G10_First) Then
                ' Example: G10_First = 1100 with Year_1 documents of 600 and 600 gives 1200,
                ' reported as Rs.1100 against Rs.1200.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G10 First does not match with Rs.{1} ( total G10 entry amount of (H2) ). ", PartG.G10_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G10, selected through Year_2 with the same year value that every
            ' block computes from PartG.DeclarationDate.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G10 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G10_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G10 in (H2) as you have entered the amount Rs.{0} in PartG.G10 Second. ", PartG.G10_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G10_Second) Then
                ' Example: G10_Second = 77 with Year_2 documents of 70 and 7 gives 77 and no
                ' entry.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G10 Second does not match with Rs.{1} ( total G10 entry amount of (H2) ). ", PartG.G10_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G10's Third to Sixth periods are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G10 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G10_Third >= 1) Then
                    ' Example: G10_Third = 350 with no G10 document whose Year_3 holds the
                    ' declaration year gives the missing-document text with Rs.350.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G10 in (H2) as you have entered the amount Rs.{0} in PartG.G10 Third. ", PartG.G10_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G10_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G10 Third does not match with Rs.{1} ( total G10 entry amount of (H2) ). ", PartG.G10_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G10 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G10_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G10 in (H2) as you have entered the amount Rs.{0} in PartG.G10 Fourth. ", PartG.G10_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G10_Fourth) Then
                    ' Example: G10_Fourth = 500 with one Year_4 document of 450 reports Rs.500
                    ' against Rs.450.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G10 Fourth does not match with Rs.{1} ( total G10 entry amount of (H2) ). ", PartG.G10_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G10 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G10_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G10 in (H2) as you have entered the amount Rs.{0} in PartG.G10 Fifth. ", PartG.G10_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G10_Fifth) Then
                    ' Example: G10_Fifth = 0 with Year_5 documents of 10 and 20 gives 30, so this
                    ' line reports Rs.0 against Rs.30.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G10 Fifth does not match with Rs.{1} ( total G10 entry amount of (H2) ). ", PartG.G10_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G10 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G10_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G10 in (H2) as you have entered the amount Rs.{0} in PartG.G10 Sixth. ", PartG.G10_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G10_Sixth) Then
                    ' Example: G10_Sixth = 150 with Year_6 documents of 50, 50 and 50 gives 150
                    ' and adds nothing.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G10 Sixth does not match with Rs.{1} ( total G10 entry amount of (H2) ). ", PartG.G10_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If


            ' G11: documents with SectionCode G11 against G11_First to G11_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G11 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' The G11 total starts from zero. On a half-yearly run the value discarded here is the
            ' G10 Second total.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' Example: G11 Year_1 documents of 2500 and 2500 give txAmt = 5000.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G11_First >= 1) Then
                ' Example: G11_First = 5000 with no G11 Year_1 documents takes this branch, and
                ' the message prints the entry as Rs.5000 with the G11 First field name.
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G12 in (H2) as you have entered the amount Rs.{0} in PartG.G11 First. ", PartG.G11_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G11_First) Then
                ' Example: G11_First = 5000 with the two 2500 documents matches. With G11_First =
                ' 4500, this line reports Rs.4500 against Rs.5000.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G11 First does not match with Rs.{1} ( total G11 entry amount of (H2) ). ", PartG.G11_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G11, selected through Year_2. G11 documents that match only through
            ' Year_1 were summed in the block above.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G11 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G11_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G12 in (H2) as you have entered the amount Rs.{0} in PartG.G11 Second. ", PartG.G11_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G11_Second) Then
                ' Example: G11_Second = 30 with one Year_2 document of 300 reports Rs.30 against
                ' Rs.300.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G11 Second does not match with Rs.{1} ( total G11 entry amount of (H2) ). ", PartG.G11_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G11's later periods are compared only for returns that are not half-yearly.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G11 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G11_Third >= 1) Then
                    ' The message carries the G11_Third value printed with F0, so 1499.5 and above
                    ' up to 1500 print as Rs.1500.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G12 in (H2) as you have entered the amount Rs.{0} in PartG.G11 Third. ", PartG.G11_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G11_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G11 Third does not match with Rs.{1} ( total G11 entry amount of (H2) ). ", PartG.G11_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G11 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G11_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G12 in (H2) as you have entered the amount Rs.{0} in PartG.G11 Fourth. ", PartG.G11_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G11_Fourth) Then
                    ' Example: G11_Fourth = 1000 with Year_4 documents of 500 and 499 gives 999
                    ' and reports Rs.1000 against Rs.999.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G11 Fourth does not match with Rs.{1} ( total G11 entry amount of (H2) ). ", PartG.G11_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G11 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G11_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G12 in (H2) as you have entered the amount Rs.{0} in PartG.G11 Fifth. ", PartG.G11_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G11_Fifth) Then
                    ' Example: G11_Fifth = 40 with Year_5 documents of 20 and 20 gives 40 and no
                    ' entry.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G11 Fifth does not match with Rs.{1} ( total G11 entry amount of (H2) ). ", PartG.G11_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G11 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G11_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G12 in (H2) as you have entered the amount Rs.{0} in PartG.G11 Sixth. ", PartG.G11_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G11_Sixth) Then
                    ' Example: G11_Sixth = 0 with one Year_6 document of 5 reports Rs.0 against
                    ' Rs.5.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G11 Sixth does not match with Rs.{1} ( total G11 entry amount of (H2) ). ", PartG.G11_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If

            ' G13 follows G11 directly. This method has no G12 block, so no G12 amounts are
            ' compared here. G13_First to G13_Sixth are matched against documents with SectionCode
            ' G13 through Year_1 to Year_6.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G13 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' The G13 total starts fresh. Because the next section checked after G11 is G13, any
            ' documents filed with a section code between them add to no total in this method.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' Example: G13 Year_1 documents of 1200, 300 and 0 give txAmt = 1500 with a Count
                ' of 3.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G13_First >= 1) Then
                ' With no G13 Year_1 document and G13_First at least 1, this branch builds the
                ' missing-document text that names PartG.G13 First and the entry in F0.
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G13 First. ", PartG.G13_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G13_First) Then
                ' Example: G13_First = 1600 with the 1200, 300 and 0 documents reports "The
                ' entered amount Rs.1600 in PartG.G13 First does not match with Rs.1500 ( total
                ' G13 entry amount of (H2) )."
                emsg = String.Format("The entered amount Rs.{0} in PartG.G13 First does not match with Rs.{1} ( total G13 entry amount of (H2) ). ", PartG.G13_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G13. A G13 document that holds the declaration year in both Year_1
            ' and Year_2 adds its ChallanAmount to both G13 totals.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G13 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G13_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G13 Second. ", PartG.G13_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G13_Second) Then
                ' Example: G13_Second = 900 with Year_2 documents of 450 and 450 gives 900 and
                ' adds nothing.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G13 Second does not match with Rs.{1} ( total G13 entry amount of (H2) ). ", PartG.G13_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G13's Third to Sixth periods are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G13 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G13_Third >= 1) Then
                    ' Example: G13_Third = 2 with an empty Year_3 selection takes this branch and
                    ' prints Rs.2.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G13 Third. ", PartG.G13_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G13_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G13 Third does not match with Rs.{1} ( total G13 entry amount of (H2) ). ", PartG.G13_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G13 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G13_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G13 Fourth. ", PartG.G13_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G13_Fourth) Then
                    ' Example: G13_Fourth = 610 with Year_4 documents of 600 and 11 gives 611 and
                    ' reports Rs.610 against Rs.611.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G13 Fourth does not match with Rs.{1} ( total G13 entry amount of (H2) ). ", PartG.G13_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G13 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G13_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G13 Fifth. ", PartG.G13_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G13_Fifth) Then
                    ' Example: G13_Fifth = 10000 with one Year_5 document of 1000 reports Rs.10000
                    ' against Rs.1000.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G13 Fifth does not match with Rs.{1} ( total G13 entry amount of (H2) ). ", PartG.G13_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G13 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G13_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G13 Sixth. ", PartG.G13_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G13_Sixth) Then
                    ' Example: G13_Sixth = 0 with no Year_6 documents passes, because 0 equals the
                    ' empty total of 0.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G13 Sixth does not match with Rs.{1} ( total G13 entry amount of (H2) ). ", PartG.G13_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If


            ' G14: documents with SectionCode G14 against G14_First to G14_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G14 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' Start of G14. Each section reads its own set of six PartG fields, G14_First to
            ' G14_Sixth here, and no field is shared between sections.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' Example: G14 Year_1 documents of 250.25 and 249.75 sum to 500.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G14_First >= 1) Then
                ' Reached for G14_First of 1 or more with an empty Year_1 selection of G14. The
                ' entry is printed as a whole number.
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G14 First. ", PartG.G14_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G14_First) Then
                ' Example: G14_First = 500 with the 250.25 and 249.75 documents matches. With
                ' G14_First = 501, this line reports Rs.501 against Rs.500.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G14 First does not match with Rs.{1} ( total G14 entry amount of (H2) ). ", PartG.G14_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G14, matched through Year_2. A G14 document whose Year fields hold
            ' no value equal to the declaration year is not summed in any G14 period.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G14 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G14_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G14 Second. ", PartG.G14_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G14_Second) Then
                ' Example: G14_Second = 8 with Year_2 documents of 4, 3 and 2 gives 9 and reports
                ' Rs.8 against Rs.9.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G14 Second does not match with Rs.{1} ( total G14 entry amount of (H2) ). ", PartG.G14_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G14's later periods are compared only for returns that are not half-yearly.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G14 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G14_Third >= 1) Then
                    ' Example: G14_Third = 7000 with no Year_3 documents of G14 takes this branch
                    ' with Rs.7000.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G14 Third. ", PartG.G14_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G14_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G14 Third does not match with Rs.{1} ( total G14 entry amount of (H2) ). ", PartG.G14_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G14 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G14_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G14 Fourth. ", PartG.G14_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G14_Fourth) Then
                    ' Example: G14_Fourth = 120 with one Year_4 document of 120 matches and adds
                    ' nothing.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G14 Fourth does not match with Rs.{1} ( total G14 entry amount of (H2) ). ", PartG.G14_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G14 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G14_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G14 Fifth. ", PartG.G14_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G14_Fifth) Then
                    ' Example: G14_Fifth = 360 with Year_5 documents of 180 and 170 gives 350 and
                    ' reports Rs.360 against Rs.350.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G14 Fifth does not match with Rs.{1} ( total G14 entry amount of (H2) ). ", PartG.G14_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G14 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G14_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G14 Sixth. ", PartG.G14_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G14_Sixth) Then
                    ' Example: G14_Sixth = 0 with a Year_6 document of 0 gives a Count of 1 and a
                    ' total of 0, which matches, so nothing is added.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G14 Sixth does not match with Rs.{1} ( total G14 entry amount of (H2) ). ", PartG.G14_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If

            ' G15: documents with SectionCode G15 against G15_First to G15_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G15 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' Start of G15. On non-half-yearly runs this point follows the G14 Sixth block, so the
            ' value discarded is the G14 Sixth total.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' Example: G15 Year_1 documents of 3000 and 3000 give txAmt = 6000.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G15_First >= 1) Then
                ' With G15_First of 1 or more and no G15 Year_1 document, this branch is used, and
                ' the ElseIf is not evaluated for this period.
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G15 First. ", PartG.G15_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G15_First) Then
                ' Example: G15_First = 6500 with the two 3000 documents reports "The entered
                ' amount Rs.6500 in PartG.G15 First does not match with Rs.6000 ( total G15 entry
                ' amount of (H2) )."
                emsg = String.Format("The entered amount Rs.{0} in PartG.G15 First does not match with Rs.{1} ( total G15 entry amount of (H2) ). ", PartG.G15_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G15 through Year_2. The same document list is scanned once per
            ' block, so a list of n documents is scanned 108 times in a full run, or 36 times on a
            ' half-yearly return.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G15 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G15_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G15 Second. ", PartG.G15_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G15_Second) Then
                ' Example: G15_Second = 45 with Year_2 documents of 40 and 5 gives 45 and no
                ' entry.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G15 Second does not match with Rs.{1} ( total G15 entry amount of (H2) ). ", PartG.G15_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G15's Third to Sixth periods are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G15 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G15_Third >= 1) Then
                    ' Example: G15_Third = 1 with no Year_3 documents of G15 takes this branch and
                    ' prints Rs.1.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G15 Third. ", PartG.G15_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G15_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G15 Third does not match with Rs.{1} ( total G15 entry amount of (H2) ). ", PartG.G15_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G15 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G15_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G15 Fourth. ", PartG.G15_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G15_Fourth) Then
                    ' Example: G15_Fourth = 2200 with one Year_4 document of 2000 reports Rs.2200
                    ' against Rs.2000.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G15 Fourth does not match with Rs.{1} ( total G15 entry amount of (H2) ). ", PartG.G15_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G15 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G15_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G15 Fifth. ", PartG.G15_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G15_Fifth) Then
                    ' Example: G15_Fifth = 0 with Year_5 documents of 50 and -50 gives 0 and
                    ' matches, so nothing is added.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G15 Fifth does not match with Rs.{1} ( total G15 entry amount of (H2) ). ", PartG.G15_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G15 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G15_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G15 Sixth. ", PartG.G15_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G15_Sixth) Then
                    ' Example: G15_Sixth = 90 with Year_6 documents of 30, 30 and 31 gives 91 and
                    ' reports Rs.90 against Rs.91.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G15 Sixth does not match with Rs.{1} ( total G15 entry amount of (H2) ). ", PartG.G15_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If

            ' G17 follows G15; this method compares no G16 amounts. G17_First to G17_Sixth are
            ' matched against documents with SectionCode G17.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G17 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' Start of G17. Any documents whose section code lies between G15 and G17 are summed
            ' by no block here.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' Example: G17 Year_1 documents of 800 and 200 give txAmt = 1000.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G17_First >= 1) Then
                ' The entry of G17_First is printed with F0, so a value of 999.7 appears as
                ' Rs.1000 in the missing-document text.
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G17 First. ", PartG.G17_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G17_First) Then
                ' Example: G17_First = 1000 with the 800 and 200 documents matches. With only the
                ' 800 document, this line reports Rs.1000 against Rs.800.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G17 First does not match with Rs.{1} ( total G17 entry amount of (H2) ). ", PartG.G17_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G17 through Year_2. Each G17 period is checked independently, so a
            ' document in the wrong period can produce one entry for the period it left and
            ' another for the period it joined.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G17 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G17_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G17 Second. ", PartG.G17_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G17_Second) Then
                ' Example: G17_Second = 400 with one Year_2 document of 500 reports Rs.400 against
                ' Rs.500.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G17 Second does not match with Rs.{1} ( total G17 entry amount of (H2) ). ", PartG.G17_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G17's later periods are compared only for returns that are not half-yearly.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G17 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G17_Third >= 1) Then
                    ' Example: G17_Third = 3 with an empty Year_3 selection of G17 takes this
                    ' branch with Rs.3.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G17 Third. ", PartG.G17_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G17_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G17 Third does not match with Rs.{1} ( total G17 entry amount of (H2) ). ", PartG.G17_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G17 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G17_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G17 Fourth. ", PartG.G17_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G17_Fourth) Then
                    ' Example: G17_Fourth = 1500 with Year_4 documents of 750 and 750 gives 1500
                    ' and no entry.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G17 Fourth does not match with Rs.{1} ( total G17 entry amount of (H2) ). ", PartG.G17_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G17 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G17_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G17 Fifth. ", PartG.G17_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G17_Fifth) Then
                    ' Example: G17_Fifth = 20 with Year_5 documents of 15 and 4 gives 19 and
                    ' reports Rs.20 against Rs.19.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G17 Fifth does not match with Rs.{1} ( total G17 entry amount of (H2) ). ", PartG.G17_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G17 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G17_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G17 Sixth. ", PartG.G17_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G17_Sixth) Then
                    ' Example: G17_Sixth = 0 with one Year_6 document of 60 reports Rs.0 against
                    ' Rs.60.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G17 Sixth does not match with Rs.{1} ( total G17 entry amount of (H2) ). ", PartG.G17_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If


            ' G18: documents with SectionCode G18 against G18_First to G18_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G18 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' Start of G18. Entries from G1 to G17 are already in elist at this point, in section
            ' order.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' Example: G18 Year_1 documents of 1000, 1000 and 500 give txAmt = 2500.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G18_First >= 1) Then
                ' For G18_First of at least 1 and no G18 Year_1 documents, this text asks for the
                ' documents and prints the entry.
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G18 First. ", PartG.G18_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G18_First) Then
                ' Example: G18_First = 2400 with the 1000, 1000 and 500 documents reports "The
                ' entered amount Rs.2400 in PartG.G18 First does not match with Rs.2500 ( total
                ' G18 entry amount of (H2) )."
                emsg = String.Format("The entered amount Rs.{0} in PartG.G18 First does not match with Rs.{1} ( total G18 entry amount of (H2) ). ", PartG.G18_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G18 through Year_2. A document that is filed under G18 but holds
            ' the declaration year only in Year_3 counts in the Third-period block, and only when
            ' that block runs.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G18 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G18_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G18 Second. ", PartG.G18_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G18_Second) Then
                ' Example: G18_Second = 66 with Year_2 documents of 33 and 33 gives 66 and no
                ' entry.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G18 Second does not match with Rs.{1} ( total G18 entry amount of (H2) ). ", PartG.G18_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G18's Third to Sixth periods are skipped for half-yearly returns.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G18 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G18_Third >= 1) Then
                    ' Example: G18_Third = 5 with no Year_3 documents of G18 takes this branch
                    ' with Rs.5.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G18 Third. ", PartG.G18_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G18_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G18 Third does not match with Rs.{1} ( total G18 entry amount of (H2) ). ", PartG.G18_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G18 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G18_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G18 Fourth. ", PartG.G18_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G18_Fourth) Then
                    ' Example: G18_Fourth = 750 with one Year_4 document of 700 reports Rs.750
                    ' against Rs.700.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G18 Fourth does not match with Rs.{1} ( total G18 entry amount of (H2) ). ", PartG.G18_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G18 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G18_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G18 Fifth. ", PartG.G18_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G18_Fifth) Then
                    ' Example: G18_Fifth = 1200 with Year_5 documents of 600 and 601 gives 1201
                    ' and reports Rs.1200 against Rs.1201.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G18 Fifth does not match with Rs.{1} ( total G18 entry amount of (H2) ). ", PartG.G18_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G18 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G18_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G18 Sixth. ", PartG.G18_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G18_Sixth) Then
                    ' Example: G18_Sixth = 0 with no Year_6 documents passes, because the ElseIf
                    ' compares 0 with 0.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G18 Sixth does not match with Rs.{1} ( total G18 entry amount of (H2) ). ", PartG.G18_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If


            ' G19: documents with SectionCode G19 against G19_First to G19_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G19 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' Start of G19. G19 and G20 are the last two sections, so an exception from here on
            ' loses at most their checks.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' Example: G19 Year_1 documents of 400 and 350 give txAmt = 750.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G19_First >= 1) Then
                ' Reached only when no G19 document holds the declaration year in Year_1 and
                ' G19_First is at least 1.
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G19 First. ", PartG.G19_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G19_First) Then
                ' Example: G19_First = 700 with the 400 and 350 documents reports "The entered
                ' amount Rs.700 in PartG.G19 First does not match with Rs.750 ( total G19 entry
                ' amount of (H2) )."
                emsg = String.Format("The entered amount Rs.{0} in PartG.G19 First does not match with Rs.{1} ( total G19 entry amount of (H2) ). ", PartG.G19_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G19 through Year_2. The Count test below refers to this fresh list,
            ' not to the Year_1 list above.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G19 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G19_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G19 Second. ", PartG.G19_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G19_Second) Then
                ' Example: G19_Second = 2 with Year_2 documents of 1 and 1 gives 2 and no entry.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G19 Second does not match with Rs.{1} ( total G19 entry amount of (H2) ). ", PartG.G19_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G19's later periods are compared only for returns that are not half-yearly.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G19 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G19_Third >= 1) Then
                    ' Example: G19_Third = 4400 with an empty Year_3 selection of G19 takes this
                    ' branch with Rs.4400.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G19 Third. ", PartG.G19_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G19_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G19 Third does not match with Rs.{1} ( total G19 entry amount of (H2) ). ", PartG.G19_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G19 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G19_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G19 Fourth. ", PartG.G19_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G19_Fourth) Then
                    ' Example: G19_Fourth = 90 with one Year_4 document of 99 reports Rs.90
                    ' against Rs.99.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G19 Fourth does not match with Rs.{1} ( total G19 entry amount of (H2) ). ", PartG.G19_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G19 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G19_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G19 Fifth. ", PartG.G19_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G19_Fifth) Then
                    ' Example: G19_Fifth = 500 with Year_5 documents of 250 and 250 gives 500 and
                    ' no entry.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G19 Fifth does not match with Rs.{1} ( total G19 entry amount of (H2) ). ", PartG.G19_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G19 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G19_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G19 Sixth. ", PartG.G19_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G19_Sixth) Then
                    ' Example: G19_Sixth = 0 with Year_6 documents of 5 and 5 gives 10 and reports
                    ' Rs.0 against Rs.10.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G19 Sixth does not match with Rs.{1} ( total G19 entry amount of (H2) ). ", PartG.G19_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If

            ' G20 is the last section checked: documents with SectionCode G20 against G20_First to
            ' G20_Sixth.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G20 And c.Year_1 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            ' Start of G20, the final section. After its blocks the Try ends, and the method
            ' returns with elist holding every entry appended during the run.
            txAmt = 0
            For Each doc As clsHDocuments In attList
                ' Example: G20 Year_1 documents of 120 and 80 give txAmt = 200.
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G20_First >= 1) Then
                ' For G20_First of 1 or more with an empty Year_1 selection of G20, this text
                ' names PartG.G20 First and prints the entry with F0.
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G20 First. ", PartG.G20_First.ToString("F0"))
            ElseIf (txAmt <> PartG.G20_First) Then
                ' Example: G20_First = 250 with the 120 and 80 documents reports "The entered
                ' amount Rs.250 in PartG.G20 First does not match with Rs.200 ( total G20 entry
                ' amount of (H2) )."
                emsg = String.Format("The entered amount Rs.{0} in PartG.G20 First does not match with Rs.{1} ( total G20 entry amount of (H2) ). ", PartG.G20_First.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' Second period of G20 through Year_2. On half-yearly runs this is the last query of
            ' the method, so its Add is the last possible entry.
            attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G20 And c.Year_2 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
            txAmt = 0
            For Each doc As clsHDocuments In attList
                txAmt += doc.ChallanAmount
            Next
            emsg = ""
            If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G20_Second >= 1) Then
                emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G20 Second. ", PartG.G20_Second.ToString("F0"))
            ElseIf (txAmt <> PartG.G20_Second) Then
                ' Example: G20_Second = 1000 with Year_2 documents of 999 and 1 gives 1000 and no
                ' entry.
                emsg = String.Format("The entered amount Rs.{0} in PartG.G20 Second does not match with Rs.{1} ( total G20 entry amount of (H2) ). ", PartG.G20_Second.ToString("F0"), txAmt.ToString("F0"))
            End If
            If Not String.IsNullOrEmpty(emsg) Then
                elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
            End If
            ' G20's Third to Sixth periods are skipped for half-yearly returns. After this guard,
            ' the method ends without touching Handled.
            If ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G20 And c.Year_3 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G20_Third >= 1) Then
                    ' Example: G20_Third = 30 with no Year_3 documents of G20 takes this branch
                    ' and prints Rs.30.
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G20 Third. ", PartG.G20_Third.ToString("F0"))
                ElseIf (txAmt <> PartG.G20_Third) Then
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G20 Third does not match with Rs.{1} ( total G20 entry amount of (H2) ). ", PartG.G20_Third.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G20 And c.Year_4 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G20_Fourth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G20 Fourth. ", PartG.G20_Fourth.ToString("F0"))
                ElseIf (txAmt <> PartG.G20_Fourth) Then
                    ' Example: G20_Fourth = 800 with one Year_4 document of 850 reports Rs.800
                    ' against Rs.850.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G20 Fourth does not match with Rs.{1} ( total G20 entry amount of (H2) ). ", PartG.G20_Fourth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G20 And c.Year_5 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G20_Fifth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G20 Fifth. ", PartG.G20_Fifth.ToString("F0"))
                ElseIf (txAmt <> PartG.G20_Fifth) Then
                    ' Example: G20_Fifth = 0 with Year_5 documents of 0 and 0 gives a Count of 2
                    ' and a total of 0, which matches, so nothing is added.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G20 Fifth does not match with Rs.{1} ( total G20 entry amount of (H2) ). ", PartG.G20_Fifth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
                attList = (From c In PartH.HDocumentList Where c.SectionCode = enDeductorPart.G20 And c.Year_6 = DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select c).ToList
                txAmt = 0
                For Each doc As clsHDocuments In attList
                    txAmt += doc.ChallanAmount
                Next
                emsg = ""
                If (attList Is Nothing OrElse attList.Count = 0) AndAlso (PartG.G20_Sixth >= 1) Then
                    emsg = String.Format("Please enter Challan/SourceDocumentNumber for G8 in (H2) as you have entered the amount Rs.{0} in PartG.G20 Sixth. ", PartG.G20_Sixth.ToString("F0"))
                ElseIf (txAmt <> PartG.G20_Sixth) Then
                    ' Example: G20_Sixth = 600 with Year_6 documents of 300 and 200 gives 500 and
                    ' reports Rs.600 against Rs.500.
                    emsg = String.Format("The entered amount Rs.{0} in PartG.G20 Sixth does not match with Rs.{1} ( total G20 entry amount of (H2) ). ", PartG.G20_Sixth.ToString("F0"), txAmt.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(emsg) Then
                    ' Last possible Add of the method. A run in which every check fails appends
                    ' 108 entries, or 36 on a half-yearly return.
                    elist.Add(New clsValidateInfo(PartH, "H2", emsg, ValidationResultType.Error))
                End If
            End If

        Catch ex As Exception
            ' Any exception ends all remaining checks at once, for example a Nothing document list
            ' or a Nothing entry in it. Errors added before the failure stay in elist.
            ' MessageBox.Show is modal, so the method does not return until the user closes the
            ' box.
            MessageBox.Show("PartG Doc Validate " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' False is the only value this method ever assigns to Handled, and only here, after an
            ' exception.
            Handled = False
        End Try
    End Sub

End Class
