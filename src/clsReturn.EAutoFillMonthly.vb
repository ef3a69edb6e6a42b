' Turns the monthly amounts held in the five PartE rows E3 to E7 into clsHDocuments entries and
' appends them to a list the caller supplies, one entry for each row and month whose amount rounds
' to at least one. ReturnPeriod decides which calendar month each of a row's six slots, First to
' Sixth, is filed under. Apr_To_Sep and FullYear use April to September, Oct_To_Mar uses October
' to March, and every other period gets PleaseSelect. Entries come out grouped by row, E3 first
' and E7 last, and within each row in slot order. The function returns True when all thirty checks
' finish, and False after showing an error message if any step throws.
Imports EvsaTia.clsCommon
Imports System.ComponentModel
Imports System.Data.SqlServerCe
Partial Public Class clsReturn
    Implements INotifyPropertyChanged


    ''' <summary>
    ''' Entries are appended to _HDocumentList without clearing it, so anything already in the list
    ''' stays, and a second call with the same figures adds a second copy of each entry. The list is
    ''' passed ByRef but never replaced here; only Add is called on it. A Nothing list therefore
    ''' throws only at the first Add that is actually reached. The return value reports success, not
    ''' whether anything was added: if every amount is below the threshold, the list is unchanged
    ''' and the result is still True.
    ''' </summary>
    Private Function EAutoFillMonthly(ByRef _HDocumentList As BindingList(Of clsHDocuments)) As Boolean
        ' Everything up to Return True sits in one Try. An exception partway through leaves the
        ' entries added before it in the caller's list, because nothing is rolled back.
        Try
            ' ReturnPeriod only changes the month attached to each slot. The amounts read, the
            ' threshold, and the row-to-entry-type pairing are identical in all three branches.
            Select Case ReturnPeriod
                ' FullYear shares the first-half mapping, so a full-year return also yields only
                ' April to September months from the six slots.
                Case enmST_Return_Period.Apr_To_Sep, enmST_Return_Period.FullYear
                    With PartE
                        ' Math.Round with no mode argument rounds half to even. So 0.5 becomes 0
                        ' and is skipped, while 0.6 and 1.5 become 1 and 2 and are added. Zero and
                        ' negative amounts never pass. The rounding only decides whether an entry
                        ' is made: clsHDocuments receives the original value, so 1.5 is stored as
                        ' 1.5, not 2.
                        If Math.Round(.E3_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.April, .E3_First))
                        ' Slot order follows calendar order in this branch. For example, 250 in
                        ' E3_Second becomes an E3 entry for May with amount 250.
                        If Math.Round(.E3_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.May, .E3_Second))
                        If Math.Round(.E3_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.June, .E3_Third))
                        If Math.Round(.E3_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.July, .E3_Fourth))
                        If Math.Round(.E3_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.August, .E3_Fifth))
                        ' The Sixth slot closes the half-year with September, so no later month
                        ' can come from this branch.
                        If Math.Round(.E3_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.September, .E3_Sixth))
                    End With
                    ' Row E4 repeats the six-slot pattern under its own pay-entry type. Its
                    ' entries follow every E3 entry, so list position reflects row before month.
                    With PartE
                        If Math.Round(.E4_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.April, .E4_First))
                        If Math.Round(.E4_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.May, .E4_Second))
                        If Math.Round(.E4_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.June, .E4_Third))
                        If Math.Round(.E4_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.July, .E4_Fourth))
                        If Math.Round(.E4_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.August, .E4_Fifth))
                        If Math.Round(.E4_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.September, .E4_Sixth))
                    End With
                    ' Row E5 follows the same pattern. When several rows have amounts for the same
                    ' month, each row gives its own entry; amounts are never combined across rows.
                    With PartE
                        If Math.Round(.E5_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.April, .E5_First))
                        If Math.Round(.E5_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.May, .E5_Second))
                        If Math.Round(.E5_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.June, .E5_Third))
                        If Math.Round(.E5_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.July, .E5_Fourth))
                        If Math.Round(.E5_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.August, .E5_Fifth))
                        If Math.Round(.E5_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.September, .E5_Sixth))
                    End With
                    ' Row E6 uses the same threshold and April-to-September mapping as the rows
                    ' before it.
                    With PartE
                        If Math.Round(.E6_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.April, .E6_First))
                        If Math.Round(.E6_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.May, .E6_Second))
                        If Math.Round(.E6_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.June, .E6_Third))
                        If Math.Round(.E6_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.July, .E6_Fourth))
                        If Math.Round(.E6_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.August, .E6_Fifth))
                        If Math.Round(.E6_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.September, .E6_Sixth))
                    End With
                    ' Row E7 ends this branch. If all thirty amounts reach the threshold, the list
                    ' grows by thirty entries; if none do, it does not grow.
                    With PartE
                        If Math.Round(.E7_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.April, .E7_First))
                        If Math.Round(.E7_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.May, .E7_Second))
                        If Math.Round(.E7_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.June, .E7_Third))
                        If Math.Round(.E7_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.July, .E7_Fourth))
                        If Math.Round(.E7_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.August, .E7_Fifth))
                        If Math.Round(.E7_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.September, .E7_Sixth))
                    End With
                ' The second-half period wraps across the year end: slots one to three become
                ' October to December, and slots four to six become January to March.
                Case enmST_Return_Period.Oct_To_Mar
                    With PartE
                        ' The same PartE figure lands in a different month depending only on
                        ' ReturnPeriod. For example, 400 in E3_First becomes an April entry under
                        ' Apr_To_Sep but an October entry here.
                        If Math.Round(.E3_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.October, .E3_First))
                        If Math.Round(.E3_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.November, .E3_Second))
                        If Math.Round(.E3_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.December, .E3_Third))
                        ' The Fourth slot moves to January. The entry carries only a month value
                        ' and no year, so it does not record that this month falls in the
                        ' following calendar year.
                        If Math.Round(.E3_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.January, .E3_Fourth))
                        If Math.Round(.E3_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.February, .E3_Fifth))
                        ' The Sixth slot is March, the last month this branch can produce.
                        If Math.Round(.E3_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.March, .E3_Sixth))
                    End With
                    With PartE
                        ' Row E4 in the second half uses the same October-to-March mapping and
                        ' threshold, and its entries come after all E3 entries.
                        If Math.Round(.E4_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.October, .E4_First))
                        If Math.Round(.E4_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.November, .E4_Second))
                        If Math.Round(.E4_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.December, .E4_Third))
                        If Math.Round(.E4_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.January, .E4_Fourth))
                        If Math.Round(.E4_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.February, .E4_Fifth))
                        If Math.Round(.E4_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.March, .E4_Sixth))
                    End With
                    With PartE
                        If Math.Round(.E5_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.October, .E5_First))
                        If Math.Round(.E5_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.November, .E5_Second))
                        If Math.Round(.E5_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.December, .E5_Third))
                        If Math.Round(.E5_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.January, .E5_Fourth))
                        If Math.Round(.E5_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.February, .E5_Fifth))
                        If Math.Round(.E5_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.March, .E5_Sixth))
                    End With
                    With PartE
                        If Math.Round(.E6_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.October, .E6_First))
                        If Math.Round(.E6_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.November, .E6_Second))
                        If Math.Round(.E6_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.December, .E6_Third))
                        If Math.Round(.E6_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.January, .E6_Fourth))
                        If Math.Round(.E6_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.February, .E6_Fifth))
                        If Math.Round(.E6_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.March, .E6_Sixth))
                    End With
                    With PartE
                        ' Row E7 closes the Oct_To_Mar branch, using the same month order as the
                        ' rows above it.
                        If Math.Round(.E7_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.October, .E7_First))
                        If Math.Round(.E7_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.November, .E7_Second))
                        If Math.Round(.E7_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.December, .E7_Third))
                        If Math.Round(.E7_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.January, .E7_Fourth))
                        If Math.Round(.E7_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.February, .E7_Fifth))
                        If Math.Round(.E7_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.March, .E7_Sixth))
                    End With
                ' Any other ReturnPeriod value still produces entries for qualifying amounts, but
                ' every one of them is tagged PleaseSelect instead of a month.
                Case Else
                    With PartE
                        ' Every slot maps to PleaseSelect. Within a row, entries therefore differ
                        ' only by amount and list position, and two equal amounts in different
                        ' slots give two entries that cannot be told apart by period.
                        If Math.Round(.E3_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .E3_First))
                        If Math.Round(.E3_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .E3_Second))
                        If Math.Round(.E3_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .E3_Third))
                        If Math.Round(.E3_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .E3_Fourth))
                        If Math.Round(.E3_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .E3_Fifth))
                        If Math.Round(.E3_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .E3_Sixth))
                    End With
                    With PartE
                        ' Row E4 in the fallback branch keeps its pay-entry type; only the month
                        ' is lost.
                        If Math.Round(.E4_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .E4_First))
                        If Math.Round(.E4_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .E4_Second))
                        If Math.Round(.E4_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .E4_Third))
                        If Math.Round(.E4_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .E4_Fourth))
                        If Math.Round(.E4_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .E4_Fifth))
                        If Math.Round(.E4_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .E4_Sixth))
                    End With
                    With PartE
                        If Math.Round(.E5_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .E5_First))
                        If Math.Round(.E5_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .E5_Second))
                        If Math.Round(.E5_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .E5_Third))
                        If Math.Round(.E5_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .E5_Fourth))
                        If Math.Round(.E5_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .E5_Fifth))
                        If Math.Round(.E5_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .E5_Sixth))
                    End With
                    With PartE
                        If Math.Round(.E6_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .E6_First))
                        If Math.Round(.E6_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .E6_Second))
                        If Math.Round(.E6_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .E6_Third))
                        If Math.Round(.E6_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .E6_Fourth))
                        If Math.Round(.E6_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .E6_Fifth))
                        If Math.Round(.E6_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .E6_Sixth))
                    End With
                    ' Row E7 ends the fallback branch, after which control leaves the Select Case
                    ' and reaches Return True.
                    With PartE
                        If Math.Round(.E7_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .E7_First))
                        If Math.Round(.E7_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .E7_Second))
                        If Math.Round(.E7_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .E7_Third))
                        If Math.Round(.E7_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .E7_Fourth))
                        If Math.Round(.E7_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .E7_Fifth))
                        If Math.Round(.E7_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .E7_Sixth))
                    End With
            End Select
            ' This line is reached after any branch completes, including when no amount passed the
            ' threshold and nothing was added.
            Return True
        Catch ex As Exception
            ' Error reporting depends on whether a debugger is attached. With a debugger, the box
            ' shows the function name, then "Err:" with the exception text on a new line, then
            ' "Stack:" with the stack trace on another line. It uses an error icon and OK/Cancel
            ' buttons, and the button chosen is not read. Without a debugger, only the function
            ' name and exception text appear, with an OK button. In the format string, index 0 is
            ' the line break, 1 the name, 2 the message and 3 the trace.
            If Debugger.IsAttached Then MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "EAutoFillMonthly ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) Else MessageBox.Show("EAutoFillMonthly " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Only reachable through the Catch, because the Try always ends in Return True. Entries
        ' appended before the failure stay in the caller's list even though False is returned.
        Return False
    End Function


End Class
