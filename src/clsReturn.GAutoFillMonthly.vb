Imports System.ComponentModel

Partial Public Class clsReturn
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Public helper-procedure"
    ''' <summary>
    ''' Appends one payment document entry for each month cell of the other-amounts rows that passes
    ''' the rounding test. Each entry is tagged with the calendar month that ReturnPeriod implies
    ''' for that cell. The list is never cleared here, so entries already in it are kept, and
    ''' calling this twice on the same list adds every qualifying amount a second time. The list is
    ''' never reassigned, so the caller's own list object is the one that grows. If the list is
    ''' Nothing, the first qualifying Add throws; if no cell qualifies, the list is never touched
    ''' and True is returned.
    ''' </summary>
    Private Function GAutoFillMonthly(ByRef _HDocumentList As BindingList(Of clsHDocuments)) As Boolean
        ' If an exception is thrown part-way through, every entry added before it stays in the
        ' list. Nothing is removed, so a False result can come with a partly filled list. A PartG
        ' of Nothing ends up here as a NullReferenceException on the first property read.
        Try
            ' Each branch reads the same eighteen rows of six cells, 108 cells in all, and the
            ' branches differ only in the month tag passed to each entry. A row added to or
            ' removed from one branch has to be changed in all three, or the same return will give
            ' different entries depending on its period.
            Select Case ReturnPeriod
                ' Monthly returns share the April-to-September mapping, because this code gives
                ' Monthly no mapping of its own. Their First to Sixth cells are therefore always
                ' tagged April to September.
                Case enmST_Return_Period.Period1stHalf_From_April_To_Sep_FilingDue_Nov, enmST_Return_Period.Monthly
                    ' Rows are handled one after another, each row's six cells in turn. The list
                    ' therefore ends up grouped by pay entry type, and within each type ordered
                    ' from the first to the sixth month. It is not sorted by month across types.
                    With PartG
                        ' Math.Round with no mode rounds half to even, so a cell qualifies only
                        ' when it rounds to 1 or more. For example, 0.5 rounds to 0 and is
                        ' skipped, while 0.51 and 1.5 pass. Zero and negative amounts never
                        ' produce an entry. The test is repeated for every cell below, so any
                        ' change to the threshold or the rounding mode must be made in all of
                        ' them.
                        If Math.Round(.G1_First) >= 1 Then
                            ' The amount stored is the raw cell value, not the rounded one used in
                            ' the test, so a cell of 0.6 passes and is stored as 0.6. In this
                            ' branch the First cell is always tagged April.
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.April, .G1_First))
                        End If
                        ' Each cell is tested on its own, and a skipped cell does not shift the
                        ' later ones. Second is always tagged May in this branch, even when First
                        ' was skipped.
                        If Math.Round(.G1_Second) >= 1 Then
                            ' Second is tested on its own value. For example, with G1_First at 0.4
                            ' and G1_Second at 250, the rounded values are 0 and 250. Only this
                            ' line adds an entry, tagged May with amount 250, and it is the first
                            ' entry this call appends, because the First cell added nothing.
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.May, .G1_Second))
                        End If
                        ' Third maps to June. In this branch the Nth cell of a row is tagged N-1
                        ' months after April, so First to Sixth give April, May, June, July,
                        ' August and September. The six months stay inside one calendar year, with
                        ' no gap and no wrap.
                        If Math.Round(.G1_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.June, .G1_Third))
                        End If
                        ' The cell property is read twice here: once inside Math.Round for the
                        ' test and once as the constructor's amount argument. The amount stored
                        ' comes from the second read, so the test and the stored value match only
                        ' as long as the property returns the same value both times.
                        If Math.Round(.G1_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.July, .G1_Fourth))
                        End If
                        ' Fifth maps to August. A negative cell such as -3 rounds to -3 and fails
                        ' the test. It produces no entry and is not netted against any other cell
                        ' of the row, so the row's other months are added as if it were zero.
                        If Math.Round(.G1_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.August, .G1_Fifth))
                        End If
                        ' Sixth is the last G1 cell and maps to September. If all six G1 cells
                        ' qualify, this call has now appended six entries. They sit at offsets 0
                        ' to 5, counted from the list's count on entry, because entries that were
                        ' already there stay ahead of them.
                        If Math.Round(.G1_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.September, .G1_Sixth))
                        End If
                    End With
                    ' A With statement evaluates PartG once and reuses that reference for every
                    ' member access inside the block. All six cells of a row therefore come from
                    ' the same instance. The next With block evaluates PartG again, so the
                    ' property is fetched once per row, eighteen times per branch.
                    With PartG
                        ' The G2 row follows the same six-cell pattern with the type
                        ' G2_Other_amounts_paid_Arrears_Credit. If every G1 cell qualified, this
                        ' First cell lands at offset 6. If no G1 cell qualified, it lands at
                        ' offset 0, so a row's positions in the list depend on how many earlier
                        ' cells passed.
                        If Math.Round(.G2_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.April, .G2_First))
                        End If
                        If Math.Round(.G2_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.May, .G2_Second))
                        End If
                        If Math.Round(.G2_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.June, .G2_Third))
                        End If
                        If Math.Round(.G2_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.July, .G2_Fourth))
                        End If
                        If Math.Round(.G2_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.August, .G2_Fifth))
                        End If
                        If Math.Round(.G2_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.September, .G2_Sixth))
                        End If
                    End With
                    ' G3 entries come after every G1 and G2 entry. For example, G3_Second at 1.49
                    ' rounds to 1 and passes, giving a May entry of 1.49. G3_Third at 0.99 also
                    ' rounds to 1 and passes, so an amount below one can still produce a June
                    ' entry of 0.99.
                    With PartG
                        If Math.Round(.G3_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.April, .G3_First))
                        End If
                        If Math.Round(.G3_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.May, .G3_Second))
                        End If
                        If Math.Round(.G3_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.June, .G3_Third))
                        End If
                        If Math.Round(.G3_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.July, .G3_Fourth))
                        End If
                        If Math.Round(.G3_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.August, .G3_Fifth))
                        End If
                        If Math.Round(.G3_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.September, .G3_Sixth))
                        End If
                    End With
                    ' The G4 row passes G4_Other_amounts_paid_Arrears_Educess_Credit as the type.
                    ' When every cell of the three earlier rows qualified, this First cell is the
                    ' nineteenth entry appended by the call, at offset 18.
                    With PartG
                        If Math.Round(.G4_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.April, .G4_First))
                        End If
                        If Math.Round(.G4_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.May, .G4_Second))
                        End If
                        If Math.Round(.G4_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.June, .G4_Third))
                        End If
                        If Math.Round(.G4_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.July, .G4_Fourth))
                        End If
                        If Math.Round(.G4_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.August, .G4_Fifth))
                        End If
                        If Math.Round(.G4_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.September, .G4_Sixth))
                        End If
                    End With
                    ' Each cell gets its own entry; cells are never summed. A G5 row holding 100
                    ' in all six cells yields six separate entries of 100, tagged April to
                    ' September, not one entry of 600. Its First cell sits at offset 24 when all
                    ' earlier cells qualified.
                    With PartG
                        If Math.Round(.G5_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.April, .G5_First))
                        End If
                        If Math.Round(.G5_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.May, .G5_Second))
                        End If
                        If Math.Round(.G5_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.June, .G5_Third))
                        End If
                        If Math.Round(.G5_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.July, .G5_Fourth))
                        End If
                        If Math.Round(.G5_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.August, .G5_Fifth))
                        End If
                        If Math.Round(.G5_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.September, .G5_Sixth))
                        End If
                    End With
                    ' The row chooses the pay entry type and the cell chooses the month. Within
                    ' one call of this branch, each pair of type and month is therefore appended
                    ' at most once. Entries that were already in the list may still share a pair
                    ' with new ones. G6 First sits at offset 30 when all earlier cells qualified.
                    With PartG
                        If Math.Round(.G6_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.April, .G6_First))
                        End If
                        If Math.Round(.G6_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.May, .G6_Second))
                        End If
                        If Math.Round(.G6_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.June, .G6_Third))
                        End If
                        If Math.Round(.G6_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.July, .G6_Fourth))
                        End If
                        If Math.Round(.G6_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.August, .G6_Fifth))
                        End If
                        If Math.Round(.G6_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.September, .G6_Sixth))
                        End If
                    End With
                    ' The G7 row passes G7_Other_amounts_paid_Rule_73A as the type. With every
                    ' earlier cell qualifying, its First cell is the thirty-seventh entry
                    ' appended, at offset 36, and its Sixth cell is at offset 41.
                    With PartG
                        If Math.Round(.G7_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.April, .G7_First))
                        End If
                        If Math.Round(.G7_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.May, .G7_Second))
                        End If
                        If Math.Round(.G7_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.June, .G7_Third))
                        End If
                        If Math.Round(.G7_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.July, .G7_Fourth))
                        End If
                        If Math.Round(.G7_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.August, .G7_Fifth))
                        End If
                        If Math.Round(.G7_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.September, .G7_Sixth))
                        End If
                    End With
                    ' For example, take G8 with Third at 120.25, Sixth at 80 and the other four
                    ' cells at 0. Two entries are added, June 120.25 and then September 80, in
                    ' that order. The zero cells for April, May, July and August leave no entry
                    ' and no placeholder.
                    With PartG
                        If Math.Round(.G8_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.April, .G8_First))
                        End If
                        If Math.Round(.G8_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.May, .G8_Second))
                        End If
                        If Math.Round(.G8_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.June, .G8_Third))
                        End If
                        If Math.Round(.G8_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.July, .G8_Fourth))
                        End If
                        If Math.Round(.G8_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.August, .G8_Fifth))
                        End If
                        If Math.Round(.G8_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.September, .G8_Sixth))
                        End If
                    End With
                    ' While the list's RaiseListChangedEvents is True, each Add on the BindingList
                    ' raises a ListChanged event of type ItemAdded. Any bound control or handler
                    ' then runs once per entry, up to 108 times in one call. An exception thrown
                    ' by such a handler ends the scan in this method's Catch like any other
                    ' exception.
                    With PartG
                        If Math.Round(.G9_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.April, .G9_First))
                        End If
                        If Math.Round(.G9_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.May, .G9_Second))
                        End If
                        If Math.Round(.G9_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.June, .G9_Third))
                        End If
                        If Math.Round(.G9_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.July, .G9_Fourth))
                        End If
                        If Math.Round(.G9_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.August, .G9_Fifth))
                        End If
                        If Math.Round(.G9_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.September, .G9_Sixth))
                        End If
                    End With
                    ' G10 entries carry the type G10_Other_amounts_paid_Late_Fee. If every cell of
                    ' the first nine rows qualified, 54 entries have been appended before this
                    ' First cell is tested.
                    With PartG
                        If Math.Round(.G10_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.April, .G10_First))
                        End If
                        If Math.Round(.G10_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.May, .G10_Second))
                        End If
                        If Math.Round(.G10_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.June, .G10_Third))
                        End If
                        If Math.Round(.G10_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.July, .G10_Fourth))
                        End If
                        If Math.Round(.G10_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.August, .G10_Fifth))
                        End If
                        If Math.Round(.G10_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.September, .G10_Sixth))
                        End If
                    End With
                    ' G11 passes G11_Any_other_amounts_paid. When everything earlier qualified,
                    ' its six entries take offsets 60 to 65, and they are the last entries before
                    ' the row numbering jumps.
                    With PartG
                        If Math.Round(.G11_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.April, .G11_First))
                        End If
                        If Math.Round(.G11_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.May, .G11_Second))
                        End If
                        If Math.Round(.G11_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.June, .G11_Third))
                        End If
                        If Math.Round(.G11_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.July, .G11_Fourth))
                        End If
                        If Math.Round(.G11_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.August, .G11_Fifth))
                        End If
                        If Math.Round(.G11_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.September, .G11_Sixth))
                        End If
                    End With
                    ' After G11 the next row read is G13, so no property with a G12 prefix feeds
                    ' the list here. The same jump appears in all three branches. G13 First sits
                    ' at offset 66 when every earlier cell qualified.
                    With PartG
                        If Math.Round(.G13_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.April, .G13_First))
                        End If
                        If Math.Round(.G13_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.May, .G13_Second))
                        End If
                        If Math.Round(.G13_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.June, .G13_Third))
                        End If
                        If Math.Round(.G13_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.July, .G13_Fourth))
                        End If
                        If Math.Round(.G13_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.August, .G13_Fifth))
                        End If
                        If Math.Round(.G13_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.September, .G13_Sixth))
                        End If
                    End With
                    ' G14 reads its six cells in the same month order as the rows before it. For
                    ' example, G14_Fourth at 1.5 rounds to 2 and yields a July entry of the type
                    ' G14_Other_amounts_paid_Interest_SB_Cess. With every earlier cell qualifying,
                    ' G14 First is at offset 72.
                    With PartG
                        If Math.Round(.G14_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.April, .G14_First))
                        End If
                        If Math.Round(.G14_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.May, .G14_Second))
                        End If
                        If Math.Round(.G14_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.June, .G14_Third))
                        End If
                        If Math.Round(.G14_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.July, .G14_Fourth))
                        End If
                        If Math.Round(.G14_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.August, .G14_Fifth))
                        End If
                        If Math.Round(.G14_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.September, .G14_Sixth))
                        End If
                    End With
                    ' Nothing in the list is checked before an entry is appended. If a July G15
                    ' entry is already present, the new July G15 entry sits beside it, and neither
                    ' is merged into nor replaces the other. G15 First is at offset 78 when all
                    ' earlier cells qualified.
                    With PartG
                        If Math.Round(.G15_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.April, .G15_First))
                        End If
                        If Math.Round(.G15_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.May, .G15_Second))
                        End If
                        If Math.Round(.G15_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.June, .G15_Third))
                        End If
                        If Math.Round(.G15_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.July, .G15_Fourth))
                        End If
                        If Math.Round(.G15_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.August, .G15_Fifth))
                        End If
                        If Math.Round(.G15_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.September, .G15_Sixth))
                        End If
                    End With
                    ' The row numbering jumps again here, from G15 to G17, so no G16 cell is read
                    ' in any branch. G17 passes G17_Other_amounts_paid_Arrears_KK_Cess_Cash, and
                    ' its First cell sits at offset 84 when every earlier cell qualified.
                    With PartG
                        If Math.Round(.G17_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.April, .G17_First))
                        End If
                        If Math.Round(.G17_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.May, .G17_Second))
                        End If
                        If Math.Round(.G17_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.June, .G17_Third))
                        End If
                        If Math.Round(.G17_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.July, .G17_Fourth))
                        End If
                        If Math.Round(.G17_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.August, .G17_Fifth))
                        End If
                        If Math.Round(.G17_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.September, .G17_Sixth))
                        End If
                    End With
                    ' G18 passes G18_Other_amounts_paid_Arrears_KK_Cess_Credit. Its six entries
                    ' fill offsets 90 to 95 when every cell before it qualified.
                    With PartG
                        If Math.Round(.G18_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.April, .G18_First))
                        End If
                        If Math.Round(.G18_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.May, .G18_Second))
                        End If
                        If Math.Round(.G18_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.June, .G18_Third))
                        End If
                        If Math.Round(.G18_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.July, .G18_Fourth))
                        End If
                        If Math.Round(.G18_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.August, .G18_Fifth))
                        End If
                        If Math.Round(.G18_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.September, .G18_Sixth))
                        End If
                    End With
                    ' G19 passes G19_Other_amounts_paid_InterestKK_Cess. With everything earlier
                    ' qualifying, its First cell is the ninety-seventh entry appended, at offset
                    ' 96.
                    With PartG
                        If Math.Round(.G19_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.April, .G19_First))
                        End If
                        If Math.Round(.G19_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.May, .G19_Second))
                        End If
                        If Math.Round(.G19_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.June, .G19_Third))
                        End If
                        If Math.Round(.G19_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.July, .G19_Fourth))
                        End If
                        If Math.Round(.G19_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.August, .G19_Fifth))
                        End If
                        If Math.Round(.G19_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.September, .G19_Sixth))
                        End If
                    End With
                    ' G20 is the last of the eighteen rows. Its type is
                    ' G20_Other_amounts_paid_PenaltyKK_Cess, and its First cell sits at offset 102
                    ' when all earlier cells qualified.
                    With PartG
                        If Math.Round(.G20_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.April, .G20_First))
                        End If
                        If Math.Round(.G20_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.May, .G20_Second))
                        End If
                        If Math.Round(.G20_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.June, .G20_Third))
                        End If
                        If Math.Round(.G20_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.July, .G20_Fourth))
                        End If
                        If Math.Round(.G20_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.August, .G20_Fifth))
                        End If
                        ' G20_Sixth is the last cell of this branch. If all 108 cells qualified,
                        ' the list has grown by exactly 108 entries, and the last of them, at
                        ' offset 107, is tagged September. Control then leaves the Select Case and
                        ' reaches the True assignment.
                        If Math.Round(.G20_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.September, .G20_Sixth))
                        End If
                    End With
                ' In the second half the six cells run from October to March, crossing the year
                ' end. First is October, Fourth is January and Sixth is March. Every row in this
                ' branch uses the same order, so a change to the cell-to-month mapping has to be
                ' made in all of its rows.
                Case enmST_Return_Period.Period2ndHalf_From_Oct_To_Mar_FilingDue_May
                    ' This branch uses the same rows, the same order and the same rounding test as
                    ' the first-half branch; only the month tags differ.
                    With PartG
                        ' For example, G1_First at 300 gives an October entry of 300, and it is
                        ' the first entry appended when it qualifies. The cell is still named
                        ' First here; only the month tag beside it changes. The same cell value
                        ' therefore means October in this branch and April in the first-half
                        ' branch.
                        If Math.Round(.G1_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.October, .G1_First))
                        End If
                        ' Second is always tagged November in this branch, whether or not the
                        ' First cell qualified.
                        If Math.Round(.G1_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.November, .G1_Second))
                        End If
                        ' Third maps to December, the last month of this half that falls in the
                        ' same calendar year as October.
                        If Math.Round(.G1_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.December, .G1_Third))
                        End If
                        If Math.Round(.G1_Fourth) >= 1 Then
                            ' The Fourth cell of the October-to-March half is January, the first
                            ' month of the next calendar year.
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.January, .G1_Fourth))
                        End If
                        ' Fifth maps to February. A G1_Fifth of 2.5 rounds to 2 under half-to-even
                        ' and still passes, so a February entry of 2.5 is appended.
                        If Math.Round(.G1_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.February, .G1_Fifth))
                        End If
                        ' Sixth maps to March. Within a row the entries follow cell order, not
                        ' month number. A row with all six cells set therefore lists January after
                        ' December, and does not list it first.
                        If Math.Round(.G1_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.March, .G1_Sixth))
                        End If
                    End With
                    ' The second-half branch keeps the first-half row order, so the position
                    ' arithmetic is the same. G2 First is at offset 6 when all G1 cells qualified,
                    ' whichever half is being filled.
                    With PartG
                        If Math.Round(.G2_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.October, .G2_First))
                        End If
                        If Math.Round(.G2_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.November, .G2_Second))
                        End If
                        If Math.Round(.G2_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.December, .G2_Third))
                        End If
                        If Math.Round(.G2_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.January, .G2_Fourth))
                        End If
                        If Math.Round(.G2_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.February, .G2_Fifth))
                        End If
                        If Math.Round(.G2_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.March, .G2_Sixth))
                        End If
                    End With
                    ' For example, G3_Fourth at 0.7 rounds to 1 and passes. It gives a January
                    ' entry of 0.7 with the type G3_Other_amounts_paid_Arrears_Educess_Cash.
                    With PartG
                        If Math.Round(.G3_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.October, .G3_First))
                        End If
                        If Math.Round(.G3_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.November, .G3_Second))
                        End If
                        If Math.Round(.G3_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.December, .G3_Third))
                        End If
                        If Math.Round(.G3_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.January, .G3_Fourth))
                        End If
                        If Math.Round(.G3_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.February, .G3_Fifth))
                        End If
                        If Math.Round(.G3_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.March, .G3_Sixth))
                        End If
                    End With
                    ' As in the first half, each pair of type and month occurs at most once per
                    ' call. For G4 the months run from October to March.
                    With PartG
                        If Math.Round(.G4_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.October, .G4_First))
                        End If
                        If Math.Round(.G4_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.November, .G4_Second))
                        End If
                        If Math.Round(.G4_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.December, .G4_Third))
                        End If
                        If Math.Round(.G4_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.January, .G4_Fourth))
                        End If
                        If Math.Round(.G4_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.February, .G4_Fifth))
                        End If
                        If Math.Round(.G4_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.March, .G4_Sixth))
                        End If
                    End With
                    ' For example, G5_First and G5_Sixth both at 1000 give two entries, October
                    ' 1000 and then March 1000. Equal amounts in one row do not combine, and each
                    ' keeps its own month.
                    With PartG
                        If Math.Round(.G5_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.October, .G5_First))
                        End If
                        If Math.Round(.G5_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.November, .G5_Second))
                        End If
                        If Math.Round(.G5_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.December, .G5_Third))
                        End If
                        If Math.Round(.G5_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.January, .G5_Fourth))
                        End If
                        If Math.Round(.G5_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.February, .G5_Fifth))
                        End If
                        If Math.Round(.G5_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.March, .G5_Sixth))
                        End If
                    End With
                    ' No year is passed to the constructor. The January, February and March tags
                    ' of this branch therefore carry nothing to show that they fall in the
                    ' calendar year after October to December.
                    With PartG
                        If Math.Round(.G6_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.October, .G6_First))
                        End If
                        If Math.Round(.G6_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.November, .G6_Second))
                        End If
                        If Math.Round(.G6_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.December, .G6_Third))
                        End If
                        If Math.Round(.G6_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.January, .G6_Fourth))
                        End If
                        If Math.Round(.G6_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.February, .G6_Fifth))
                        End If
                        If Math.Round(.G6_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.March, .G6_Sixth))
                        End If
                    End With
                    ' G7 uses the Rule_73A type in this branch too. A row with only G7_Fourth set
                    ' adds a single entry, tagged January.
                    With PartG
                        If Math.Round(.G7_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.October, .G7_First))
                        End If
                        If Math.Round(.G7_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.November, .G7_Second))
                        End If
                        If Math.Round(.G7_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.December, .G7_Third))
                        End If
                        If Math.Round(.G7_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.January, .G7_Fourth))
                        End If
                        If Math.Round(.G7_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.February, .G7_Fifth))
                        End If
                        If Math.Round(.G7_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.March, .G7_Sixth))
                        End If
                    End With
                    ' Rounding negative halves gives the same result: -0.5 rounds to 0 and -1.5
                    ' rounds to -2. Both are below 1, so no negative G8 cell passes, whichever way
                    ' the half is resolved.
                    With PartG
                        If Math.Round(.G8_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.October, .G8_First))
                        End If
                        If Math.Round(.G8_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.November, .G8_Second))
                        End If
                        If Math.Round(.G8_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.December, .G8_Third))
                        End If
                        If Math.Round(.G8_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.January, .G8_Fourth))
                        End If
                        If Math.Round(.G8_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.February, .G8_Fifth))
                        End If
                        If Math.Round(.G8_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.March, .G8_Sixth))
                        End If
                    End With
                    ' G9 entries follow every G8 entry. With everything earlier qualifying, G9
                    ' First is at offset 48, the same position it takes in the first-half branch.
                    With PartG
                        If Math.Round(.G9_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.October, .G9_First))
                        End If
                        If Math.Round(.G9_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.November, .G9_Second))
                        End If
                        If Math.Round(.G9_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.December, .G9_Third))
                        End If
                        If Math.Round(.G9_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.January, .G9_Fourth))
                        End If
                        If Math.Round(.G9_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.February, .G9_Fifth))
                        End If
                        If Math.Round(.G9_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.March, .G9_Sixth))
                        End If
                    End With
                    ' For example, G10 with only Second at 75 and Third at 75 gives two late-fee
                    ' entries, November 75 and then December 75.
                    With PartG
                        If Math.Round(.G10_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.October, .G10_First))
                        End If
                        If Math.Round(.G10_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.November, .G10_Second))
                        End If
                        If Math.Round(.G10_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.December, .G10_Third))
                        End If
                        If Math.Round(.G10_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.January, .G10_Fourth))
                        End If
                        If Math.Round(.G10_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.February, .G10_Fifth))
                        End If
                        If Math.Round(.G10_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.March, .G10_Sixth))
                        End If
                    End With
                    ' G11 is the last row before the jump to G13. Its entries take offsets 60 to
                    ' 65 when every earlier cell qualified, and the months run from October to
                    ' March.
                    With PartG
                        If Math.Round(.G11_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.October, .G11_First))
                        End If
                        If Math.Round(.G11_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.November, .G11_Second))
                        End If
                        If Math.Round(.G11_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.December, .G11_Third))
                        End If
                        If Math.Round(.G11_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.January, .G11_Fourth))
                        End If
                        If Math.Round(.G11_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.February, .G11_Fifth))
                        End If
                        If Math.Round(.G11_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.March, .G11_Sixth))
                        End If
                    End With
                    ' The first-half and second-half branches read exactly the same properties, so
                    ' a return switched from one half to the other yields the same amounts under
                    ' different month tags. For example, G13_First moves from April to October.
                    With PartG
                        If Math.Round(.G13_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.October, .G13_First))
                        End If
                        If Math.Round(.G13_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.November, .G13_Second))
                        End If
                        If Math.Round(.G13_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.December, .G13_Third))
                        End If
                        If Math.Round(.G13_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.January, .G13_Fourth))
                        End If
                        If Math.Round(.G13_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.February, .G13_Fifth))
                        End If
                        If Math.Round(.G13_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.March, .G13_Sixth))
                        End If
                    End With
                    ' For example, G14_Fifth at 10 gives a February entry of 10 with the type
                    ' G14_Other_amounts_paid_Interest_SB_Cess. A G14_Fifth of 0 gives nothing.
                    With PartG
                        If Math.Round(.G14_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.October, .G14_First))
                        End If
                        If Math.Round(.G14_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.November, .G14_Second))
                        End If
                        If Math.Round(.G14_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.December, .G14_Third))
                        End If
                        If Math.Round(.G14_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.January, .G14_Fourth))
                        End If
                        If Math.Round(.G14_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.February, .G14_Fifth))
                        End If
                        If Math.Round(.G14_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.March, .G14_Sixth))
                        End If
                    End With
                    ' G15 First is at offset 78 when every earlier cell qualified. As elsewhere, a
                    ' skipped cell shifts the offsets of every later entry down by one.
                    With PartG
                        If Math.Round(.G15_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.October, .G15_First))
                        End If
                        If Math.Round(.G15_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.November, .G15_Second))
                        End If
                        If Math.Round(.G15_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.December, .G15_Third))
                        End If
                        If Math.Round(.G15_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.January, .G15_Fourth))
                        End If
                        If Math.Round(.G15_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.February, .G15_Fifth))
                        End If
                        If Math.Round(.G15_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.March, .G15_Sixth))
                        End If
                    End With
                    ' The jump from G15 to G17 is the same here as in the first half. G17 First is
                    ' therefore at offset 84 in both branches when everything before it qualified.
                    With PartG
                        If Math.Round(.G17_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.October, .G17_First))
                        End If
                        If Math.Round(.G17_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.November, .G17_Second))
                        End If
                        If Math.Round(.G17_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.December, .G17_Third))
                        End If
                        If Math.Round(.G17_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.January, .G17_Fourth))
                        End If
                        If Math.Round(.G17_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.February, .G17_Fifth))
                        End If
                        If Math.Round(.G17_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.March, .G17_Sixth))
                        End If
                    End With
                    ' G18 passes G18_Other_amounts_paid_Arrears_KK_Cess_Credit. A row with Fourth
                    ' and Fifth at 40 each gives January 40 and then February 40.
                    With PartG
                        If Math.Round(.G18_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.October, .G18_First))
                        End If
                        If Math.Round(.G18_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.November, .G18_Second))
                        End If
                        If Math.Round(.G18_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.December, .G18_Third))
                        End If
                        If Math.Round(.G18_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.January, .G18_Fourth))
                        End If
                        If Math.Round(.G18_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.February, .G18_Fifth))
                        End If
                        If Math.Round(.G18_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.March, .G18_Sixth))
                        End If
                    End With
                    ' G19's entries fill offsets 96 to 101 when every earlier cell qualified,
                    ' tagged October to March in cell order.
                    With PartG
                        If Math.Round(.G19_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.October, .G19_First))
                        End If
                        If Math.Round(.G19_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.November, .G19_Second))
                        End If
                        If Math.Round(.G19_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.December, .G19_Third))
                        End If
                        If Math.Round(.G19_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.January, .G19_Fourth))
                        End If
                        If Math.Round(.G19_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.February, .G19_Fifth))
                        End If
                        If Math.Round(.G19_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.March, .G19_Sixth))
                        End If
                    End With
                    ' G20 is the final row of this branch. Its First cell is at offset 102 when
                    ' every earlier cell qualified.
                    With PartG
                        If Math.Round(.G20_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.October, .G20_First))
                        End If
                        If Math.Round(.G20_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.November, .G20_Second))
                        End If
                        If Math.Round(.G20_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.December, .G20_Third))
                        End If
                        If Math.Round(.G20_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.January, .G20_Fourth))
                        End If
                        If Math.Round(.G20_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.February, .G20_Fifth))
                        End If
                        ' This is the last cell of the second-half branch. If all 108 cells
                        ' qualified, the final entry appended is a G20 entry tagged March at
                        ' offset 107. Control then goes on to the True assignment.
                        If Math.Round(.G20_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.March, .G20_Sixth))
                        End If
                    End With
                ' Every ReturnPeriod value other than the three named above still yields entries,
                ' but each is tagged PleaseSelect instead of a month. The six cells of a row are
                ' not added together, so a row with three qualifying cells gives three separate
                ' PleaseSelect entries of the same pay entry type.
                Case Else
                    ' The rows and the rounding test match the other branches, so the same cells
                    ' qualify whatever the period; only the month tag changes.
                    With PartG
                        If Math.Round(.G1_First) >= 1 Then
                            ' Only the pay entry type, PleaseSelect and the amount are passed on.
                            ' Nothing in the new entry records which of the six cells it came
                            ' from.
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.PleaseSelect, .G1_First))
                        End If
                        ' Second is tagged PleaseSelect, just like First. If G1_First and
                        ' G1_Second are both 500, two entries with the same type, period and
                        ' amount are appended, and nothing in either one tells them apart.
                        If Math.Round(.G1_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.PleaseSelect, .G1_Second))
                        End If
                        If Math.Round(.G1_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.PleaseSelect, .G1_Third))
                        End If
                        If Math.Round(.G1_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.PleaseSelect, .G1_Fourth))
                        End If
                        If Math.Round(.G1_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.PleaseSelect, .G1_Fifth))
                        End If
                        ' If all six G1 cells qualify, this branch appends six entries of one type
                        ' and one tag that differ only in amount. Their order in the list, First
                        ' to Sixth, is the only trace of which cell each came from.
                        If Math.Round(.G1_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash, enmHChallanPeriods.PleaseSelect, .G1_Sixth))
                        End If
                    End With
                    ' An Enum variable in Visual Basic can hold any value of its underlying type,
                    ' not only the named members. Any such value other than the three named cases
                    ' also lands in this branch, and its entries are tagged PleaseSelect.
                    With PartG
                        If Math.Round(.G2_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.PleaseSelect, .G2_First))
                        End If
                        If Math.Round(.G2_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.PleaseSelect, .G2_Second))
                        End If
                        If Math.Round(.G2_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.PleaseSelect, .G2_Third))
                        End If
                        If Math.Round(.G2_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.PleaseSelect, .G2_Fourth))
                        End If
                        If Math.Round(.G2_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.PleaseSelect, .G2_Fifth))
                        End If
                        If Math.Round(.G2_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit, enmHChallanPeriods.PleaseSelect, .G2_Sixth))
                        End If
                    End With
                    ' G3 entries follow all G1 and G2 entries, exactly as in the month branches.
                    ' The offsets are the same, but every tag is PleaseSelect.
                    With PartG
                        If Math.Round(.G3_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.PleaseSelect, .G3_First))
                        End If
                        If Math.Round(.G3_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.PleaseSelect, .G3_Second))
                        End If
                        If Math.Round(.G3_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.PleaseSelect, .G3_Third))
                        End If
                        If Math.Round(.G3_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.PleaseSelect, .G3_Fourth))
                        End If
                        If Math.Round(.G3_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.PleaseSelect, .G3_Fifth))
                        End If
                        If Math.Round(.G3_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash, enmHChallanPeriods.PleaseSelect, .G3_Sixth))
                        End If
                    End With
                    ' Positions still follow the row-by-row order. G4 First is at offset 18 when
                    ' every earlier cell qualified.
                    With PartG
                        If Math.Round(.G4_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.PleaseSelect, .G4_First))
                        End If
                        If Math.Round(.G4_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.PleaseSelect, .G4_Second))
                        End If
                        If Math.Round(.G4_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.PleaseSelect, .G4_Third))
                        End If
                        If Math.Round(.G4_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.PleaseSelect, .G4_Fourth))
                        End If
                        If Math.Round(.G4_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.PleaseSelect, .G4_Fifth))
                        End If
                        If Math.Round(.G4_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit, enmHChallanPeriods.PleaseSelect, .G4_Sixth))
                        End If
                    End With
                    ' For example, G5 with Second at 200 and Third at 300 gives two PleaseSelect
                    ' entries, 200 and then 300. They are not summed into one entry of 500.
                    With PartG
                        If Math.Round(.G5_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.PleaseSelect, .G5_First))
                        End If
                        If Math.Round(.G5_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.PleaseSelect, .G5_Second))
                        End If
                        If Math.Round(.G5_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.PleaseSelect, .G5_Third))
                        End If
                        If Math.Round(.G5_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.PleaseSelect, .G5_Fourth))
                        End If
                        If Math.Round(.G5_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.PleaseSelect, .G5_Fifth))
                        End If
                        If Math.Round(.G5_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash, enmHChallanPeriods.PleaseSelect, .G5_Sixth))
                        End If
                    End With
                    ' Because every cell maps to PleaseSelect, the rule from the month branches no
                    ' longer holds. A single row can now yield up to six entries that share both
                    ' type and tag.
                    With PartG
                        If Math.Round(.G6_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.PleaseSelect, .G6_First))
                        End If
                        If Math.Round(.G6_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.PleaseSelect, .G6_Second))
                        End If
                        If Math.Round(.G6_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.PleaseSelect, .G6_Third))
                        End If
                        If Math.Round(.G6_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.PleaseSelect, .G6_Fourth))
                        End If
                        If Math.Round(.G6_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.PleaseSelect, .G6_Fifth))
                        End If
                        If Math.Round(.G6_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit, enmHChallanPeriods.PleaseSelect, .G6_Sixth))
                        End If
                    End With
                    ' G7 passes the Rule_73A type here as well. Its First cell sits at offset 36
                    ' when every earlier cell qualified.
                    With PartG
                        If Math.Round(.G7_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.PleaseSelect, .G7_First))
                        End If
                        If Math.Round(.G7_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.PleaseSelect, .G7_Second))
                        End If
                        If Math.Round(.G7_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.PleaseSelect, .G7_Third))
                        End If
                        If Math.Round(.G7_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.PleaseSelect, .G7_Fourth))
                        End If
                        If Math.Round(.G7_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.PleaseSelect, .G7_Fifth))
                        End If
                        If Math.Round(.G7_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A, enmHChallanPeriods.PleaseSelect, .G7_Sixth))
                        End If
                    End With
                    ' The rounding test is the same one used in the other branches. For example,
                    ' G8_First at 0.99 rounds to 1 and passes, giving a PleaseSelect entry of
                    ' 0.99.
                    With PartG
                        If Math.Round(.G8_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.PleaseSelect, .G8_First))
                        End If
                        If Math.Round(.G8_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.PleaseSelect, .G8_Second))
                        End If
                        If Math.Round(.G8_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.PleaseSelect, .G8_Third))
                        End If
                        If Math.Round(.G8_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.PleaseSelect, .G8_Fourth))
                        End If
                        If Math.Round(.G8_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.PleaseSelect, .G8_Fifth))
                        End If
                        If Math.Round(.G8_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest, enmHChallanPeriods.PleaseSelect, .G8_Sixth))
                        End If
                    End With
                    ' G9 First is at offset 48 when every earlier cell qualified, the same
                    ' position it takes in both month branches.
                    With PartG
                        If Math.Round(.G9_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.PleaseSelect, .G9_First))
                        End If
                        If Math.Round(.G9_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.PleaseSelect, .G9_Second))
                        End If
                        If Math.Round(.G9_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.PleaseSelect, .G9_Third))
                        End If
                        If Math.Round(.G9_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.PleaseSelect, .G9_Fourth))
                        End If
                        If Math.Round(.G9_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.PleaseSelect, .G9_Fifth))
                        End If
                        If Math.Round(.G9_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.PleaseSelect, .G9_Sixth))
                        End If
                    End With
                    ' G10 uses the late-fee type. If only G10_Sixth qualifies, this row adds one
                    ' PleaseSelect entry, and nothing in it shows that the amount came from the
                    ' Sixth cell.
                    With PartG
                        If Math.Round(.G10_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.PleaseSelect, .G10_First))
                        End If
                        If Math.Round(.G10_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.PleaseSelect, .G10_Second))
                        End If
                        If Math.Round(.G10_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.PleaseSelect, .G10_Third))
                        End If
                        If Math.Round(.G10_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.PleaseSelect, .G10_Fourth))
                        End If
                        If Math.Round(.G10_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.PleaseSelect, .G10_Fifth))
                        End If
                        If Math.Round(.G10_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee, enmHChallanPeriods.PleaseSelect, .G10_Sixth))
                        End If
                    End With
                    ' G11's entries take offsets 60 to 65 when every earlier cell qualified. Like
                    ' every other row in this branch, each of them is tagged PleaseSelect.
                    With PartG
                        If Math.Round(.G11_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.PleaseSelect, .G11_First))
                        End If
                        If Math.Round(.G11_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.PleaseSelect, .G11_Second))
                        End If
                        If Math.Round(.G11_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.PleaseSelect, .G11_Third))
                        End If
                        If Math.Round(.G11_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.PleaseSelect, .G11_Fourth))
                        End If
                        If Math.Round(.G11_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.PleaseSelect, .G11_Fifth))
                        End If
                        If Math.Round(.G11_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G11_Any_other_amounts_paid, enmHChallanPeriods.PleaseSelect, .G11_Sixth))
                        End If
                    End With
                    ' The numbering jumps from G11 to G13 here too, so this branch reads the same
                    ' 108 cells as the month branches.
                    With PartG
                        If Math.Round(.G13_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.PleaseSelect, .G13_First))
                        End If
                        If Math.Round(.G13_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.PleaseSelect, .G13_Second))
                        End If
                        If Math.Round(.G13_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.PleaseSelect, .G13_Third))
                        End If
                        If Math.Round(.G13_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.PleaseSelect, .G13_Fourth))
                        End If
                        If Math.Round(.G13_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.PleaseSelect, .G13_Fifth))
                        End If
                        If Math.Round(.G13_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash, enmHChallanPeriods.PleaseSelect, .G13_Sixth))
                        End If
                    End With
                    ' For example, G14_Third at 1.5 rounds to 2 and passes, giving a PleaseSelect
                    ' entry of 1.5 with the type G14_Other_amounts_paid_Interest_SB_Cess.
                    With PartG
                        If Math.Round(.G14_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.PleaseSelect, .G14_First))
                        End If
                        If Math.Round(.G14_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.PleaseSelect, .G14_Second))
                        End If
                        If Math.Round(.G14_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.PleaseSelect, .G14_Third))
                        End If
                        If Math.Round(.G14_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.PleaseSelect, .G14_Fourth))
                        End If
                        If Math.Round(.G14_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.PleaseSelect, .G14_Fifth))
                        End If
                        If Math.Round(.G14_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess, enmHChallanPeriods.PleaseSelect, .G14_Sixth))
                        End If
                    End With
                    ' G15 First is at offset 78 when every earlier cell qualified. Each skipped
                    ' cell earlier in the scan moves it forward by one.
                    With PartG
                        If Math.Round(.G15_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.PleaseSelect, .G15_First))
                        End If
                        If Math.Round(.G15_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.PleaseSelect, .G15_Second))
                        End If
                        If Math.Round(.G15_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.PleaseSelect, .G15_Third))
                        End If
                        If Math.Round(.G15_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.PleaseSelect, .G15_Fourth))
                        End If
                        If Math.Round(.G15_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.PleaseSelect, .G15_Fifth))
                        End If
                        If Math.Round(.G15_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess, enmHChallanPeriods.PleaseSelect, .G15_Sixth))
                        End If
                    End With
                    ' The numbering jumps from G15 to G17 in this branch as well. G17 First sits
                    ' at offset 84 when everything before it qualified.
                    With PartG
                        If Math.Round(.G17_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.PleaseSelect, .G17_First))
                        End If
                        If Math.Round(.G17_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.PleaseSelect, .G17_Second))
                        End If
                        If Math.Round(.G17_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.PleaseSelect, .G17_Third))
                        End If
                        If Math.Round(.G17_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.PleaseSelect, .G17_Fourth))
                        End If
                        If Math.Round(.G17_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.PleaseSelect, .G17_Fifth))
                        End If
                        If Math.Round(.G17_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash, enmHChallanPeriods.PleaseSelect, .G17_Sixth))
                        End If
                    End With
                    ' G18 passes G18_Other_amounts_paid_Arrears_KK_Cess_Credit. A negative G18
                    ' cell fails the test here just as it does in the month branches.
                    With PartG
                        If Math.Round(.G18_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.PleaseSelect, .G18_First))
                        End If
                        If Math.Round(.G18_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.PleaseSelect, .G18_Second))
                        End If
                        If Math.Round(.G18_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.PleaseSelect, .G18_Third))
                        End If
                        If Math.Round(.G18_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.PleaseSelect, .G18_Fourth))
                        End If
                        If Math.Round(.G18_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.PleaseSelect, .G18_Fifth))
                        End If
                        If Math.Round(.G18_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G18_Other_amounts_paid_Arrears_KK_Cess_Credit, enmHChallanPeriods.PleaseSelect, .G18_Sixth))
                        End If
                    End With
                    ' G19's six cells map to offsets 96 to 101 when everything earlier qualified,
                    ' and each of them is tagged PleaseSelect.
                    With PartG
                        If Math.Round(.G19_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.PleaseSelect, .G19_First))
                        End If
                        If Math.Round(.G19_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.PleaseSelect, .G19_Second))
                        End If
                        If Math.Round(.G19_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.PleaseSelect, .G19_Third))
                        End If
                        If Math.Round(.G19_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.PleaseSelect, .G19_Fourth))
                        End If
                        If Math.Round(.G19_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.PleaseSelect, .G19_Fifth))
                        End If
                        If Math.Round(.G19_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess, enmHChallanPeriods.PleaseSelect, .G19_Sixth))
                        End If
                    End With
                    ' G20 is the last row of this branch. Its First cell sits at offset 102 when
                    ' every earlier cell qualified.
                    With PartG
                        If Math.Round(.G20_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.PleaseSelect, .G20_First))
                        End If
                        If Math.Round(.G20_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.PleaseSelect, .G20_Second))
                        End If
                        If Math.Round(.G20_Third) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.PleaseSelect, .G20_Third))
                        End If
                        If Math.Round(.G20_Fourth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.PleaseSelect, .G20_Fourth))
                        End If
                        If Math.Round(.G20_Fifth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.PleaseSelect, .G20_Fifth))
                        End If
                        ' This is the last cell the method reads. If all 108 cells qualified, the
                        ' list has grown by 108 PleaseSelect entries, and the last of them, of the
                        ' G20 type, sits at offset 107.
                        If Math.Round(.G20_Sixth) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess, enmHChallanPeriods.PleaseSelect, .G20_Sixth))
                        End If
                    End With
            End Select
            ' This line is reached whenever every cell was read without an exception, even if no
            ' cell qualified and the list is unchanged. True therefore means the scan finished,
            ' not that anything was added.
            GAutoFillMonthly = True
        Catch ex As Exception
            ' With a debugger attached the dialog includes the stack trace; otherwise only the
            ' exception message is shown. Both dialogs are modal, so the method does not return
            ' until the dialog is closed.
            If Debugger.IsAttached Then
                ' In the format string, {0} is the line break, {1} the method name, {2} the
                ' exception message and {3} the stack trace. The dialog shows the method name,
                ' then "Err:" with the message and "Stack:" with the trace on separate lines.
                ' Which of OK or Cancel is pressed is not read, and False is returned either way.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "GAutoFillMonthly ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                ' The method name is followed directly by the exception message on one line, with
                ' no stack trace.
                MessageBox.Show("GAutoFillMonthly " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The exception is not rethrown and the entries already added stay in the list, so
            ' False is the only sign of failure a caller receives.
            Return False
        End Try
    End Function
#End Region

End Class
