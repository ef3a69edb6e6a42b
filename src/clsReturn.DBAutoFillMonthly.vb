' Turns the monthly adjustment amounts kept in PartD into clsHDocuments entries and appends them
' to a caller-supplied list, choosing each entry's challan period from the return's ReturnPeriod.
' DB_AutoFillMonthly reads five rows (DB3 to DB7) with six slots each and adds one entry per slot
' whose amount rounds to at least 1. The slot order maps to April through September for
' Semi_Monthly and Monthly returns and to October through March for H2 returns. Any other period
' tags every entry with PleaseSelect. The method reports success as a Boolean and shows a message
' box on failure instead of rethrowing.
Imports System.ComponentModel

Partial Public Class clsReturn
    Implements INotifyPropertyChanged

#Region "Public Declarations/Enums/Consts"

#End Region

#Region "Public Properties"

#End Region

#Region "Private Declarations/Enums"

#End Region

#Region "Private Properties"

#End Region

#Region "Auto Fill DHDocuments"
    ''' <summary>
    ''' Appends to _HDocumentList and never removes or inspects what is already there, so calling it
    ''' twice on the same list adds every qualifying entry twice; the caller is expected to clear or
    ''' rebuild the list first if duplicates are unwanted. The reference is never reassigned here,
    ''' so the additions reach the caller through the list object itself. Entries are added row by
    ''' row (DB3, then DB4, DB5, DB6, DB7), and within a row from the first slot to the sixth. A
    ''' BindingList raises a change notification on each Add, so any bound view refreshes once per
    ''' entry.
    ''' </summary>
    Private Function DB_AutoFillMonthly(ByRef _HDocumentList As BindingList(Of clsHDocuments)) As Boolean
        ' Any exception thrown while reading PartD or building or adding an entry is caught below.
        ' Entries added before the failure stay in the list, so a False result can still leave the
        ' list partly filled.
        Try

            ' ReturnPeriod only decides which period label each slot gets. The amounts, the rows
            ' and the threshold test are the same in all three branches.
            Select Case Me.ReturnPeriod
                ' Both monthly-style periods share one mapping: the first slot is April and the
                ' sixth is September, one month per slot in order.
                Case enmST_Return_Period.Semi_Monthly, enmST_Return_Period.Monthly
                    With Me.PartD
                        ' Math.Round with no mode argument uses banker's rounding, so the test
                        ' admits amounts above 0.5. For example, 0.5 rounds to 0 and is skipped,
                        ' 0.51 rounds to 1 and is added, and 1.5 rounds to 2 and is added. Zero
                        ' and negative amounts never qualify. The entry stores the original
                        ' unrounded value, not the rounded one.
                        If Math.Round(.DB3_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.April, .DB3_First))
                        If Math.Round(.DB3_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.May, .DB3_Second))
                        If Math.Round(.DB3_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.June, .DB3_Third))
                        If Math.Round(.DB3_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.July, .DB3_Fourth))
                        If Math.Round(.DB3_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.August, .DB3_Fifth))
                        If Math.Round(.DB3_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.September, .DB3_Sixth))
                    End With

                    ' The DB4 row follows the same slot-to-month pattern as DB3, using the DB4
                    ' pay-entry type. Keeping the slot order identical across all rows is what
                    ' lets a maintainer find a month's entries by slot number.
                    With Me.PartD
                        If Math.Round(.DB4_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.April, .DB4_First))
                        If Math.Round(.DB4_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.May, .DB4_Second))
                        If Math.Round(.DB4_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.June, .DB4_Third))
                        If Math.Round(.DB4_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.July, .DB4_Fourth))
                        If Math.Round(.DB4_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.August, .DB4_Fifth))
                        If Math.Round(.DB4_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.September, .DB4_Sixth))
                    End With

                    ' The DB5 row maps its six slots to April through September exactly as the
                    ' rows above do. Only the pay-entry type differs.
                    With Me.PartD
                        If Math.Round(.DB5_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.April, .DB5_First))
                        If Math.Round(.DB5_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.May, .DB5_Second))
                        If Math.Round(.DB5_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.June, .DB5_Third))
                        If Math.Round(.DB5_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.July, .DB5_Fourth))
                        If Math.Round(.DB5_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.August, .DB5_Fifth))
                        If Math.Round(.DB5_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.September, .DB5_Sixth))
                    End With

                    ' The DB6 row gets the same treatment, so a DB6 amount in slot three becomes a
                    ' June entry whenever it rounds to 1 or more.
                    With Me.PartD
                        If Math.Round(.DB6_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.April, .DB6_First))
                        If Math.Round(.DB6_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.May, .DB6_Second))
                        If Math.Round(.DB6_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.June, .DB6_Third))
                        If Math.Round(.DB6_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.July, .DB6_Fourth))
                        If Math.Round(.DB6_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.August, .DB6_Fifth))
                        If Math.Round(.DB6_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.September, .DB6_Sixth))
                    End With

                    ' The DB7 row closes the monthly branch. With all thirty slots filled with
                    ' qualifying amounts, this branch adds thirty entries, five rows of six months
                    ' each.
                    With Me.PartD
                        If Math.Round(.DB7_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.April, .DB7_First))
                        If Math.Round(.DB7_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.May, .DB7_Second))
                        If Math.Round(.DB7_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.June, .DB7_Third))
                        If Math.Round(.DB7_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.July, .DB7_Fourth))
                        If Math.Round(.DB7_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.August, .DB7_Fifth))
                        If Math.Round(.DB7_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.September, .DB7_Sixth))
                    End With

                ' An H2 return reuses the same six slots for the other half of the year: the first
                ' slot becomes October and the sixth becomes March.
                Case enmST_Return_Period.H2
                    With Me.PartD
                        ' Worked example for this branch: if DB3_First is 250.4, Math.Round gives
                        ' 250, which is at least 1, so an entry of type DB3 with period October
                        ' and amount 250.4 is added.
                        If Math.Round(.DB3_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.October, .DB3_First))
                        If Math.Round(.DB3_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.November, .DB3_Second))
                        If Math.Round(.DB3_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.December, .DB3_Third))
                        ' The fourth slot crosses the calendar year here and maps to January. The
                        ' enum value alone carries the month, so nothing in this method records
                        ' which year the entry belongs to.
                        If Math.Round(.DB3_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.January, .DB3_Fourth))
                        If Math.Round(.DB3_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.February, .DB3_Fifth))
                        If Math.Round(.DB3_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.March, .DB3_Sixth))
                    End With

                    ' The DB4 row under H2 uses the October-to-March mapping. If DB4_Fourth is
                    ' 12.4, it rounds to 12 and is added as a January entry holding 12.4.
                    With Me.PartD
                        If Math.Round(.DB4_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.October, .DB4_First))
                        If Math.Round(.DB4_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.November, .DB4_Second))
                        If Math.Round(.DB4_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.December, .DB4_Third))
                        If Math.Round(.DB4_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.January, .DB4_Fourth))
                        If Math.Round(.DB4_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.February, .DB4_Fifth))
                        If Math.Round(.DB4_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.March, .DB4_Sixth))
                    End With

                    ' The DB5 row under H2 uses the same threshold. An amount of exactly 0.5 in
                    ' any slot rounds to 0 and adds nothing.
                    With Me.PartD
                        If Math.Round(.DB5_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.October, .DB5_First))
                        If Math.Round(.DB5_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.November, .DB5_Second))
                        If Math.Round(.DB5_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.December, .DB5_Third))
                        If Math.Round(.DB5_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.January, .DB5_Fourth))
                        If Math.Round(.DB5_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.February, .DB5_Fifth))
                        If Math.Round(.DB5_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.March, .DB5_Sixth))
                    End With

                    ' The DB6 row under H2 maps its slots to October through March in the same way
                    ' as the rows before it.
                    With Me.PartD
                        If Math.Round(.DB6_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.October, .DB6_First))
                        If Math.Round(.DB6_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.November, .DB6_Second))
                        If Math.Round(.DB6_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.December, .DB6_Third))
                        If Math.Round(.DB6_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.January, .DB6_Fourth))
                        If Math.Round(.DB6_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.February, .DB6_Fifth))
                        If Math.Round(.DB6_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.March, .DB6_Sixth))

                    End With

                    ' The DB7 row completes the H2 branch. Its sixth slot becomes a March entry.
                    With Me.PartD
                        If Math.Round(.DB7_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.October, .DB7_First))
                        If Math.Round(.DB7_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.November, .DB7_Second))
                        If Math.Round(.DB7_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.December, .DB7_Third))
                        If Math.Round(.DB7_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.January, .DB7_Fourth))
                        If Math.Round(.DB7_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.February, .DB7_Fifth))
                        If Math.Round(.DB7_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.March, .DB7_Sixth))
                    End With
                ' Any ReturnPeriod value other than Semi_Monthly, Monthly or H2 falls here,
                ' including values that were never set to a real period. All five rows are still
                ' scanned, so amounts are not lost, but every entry is tagged PleaseSelect instead
                ' of a month.
                Case Else
                    With Me.PartD
                        ' In this branch the slot position no longer shows in the period, so
                        ' entries from different slots of the same row differ only by amount. For
                        ' example, equal values in DB3_First and DB3_Second give two entries that
                        ' cannot be told apart.
                        If Math.Round(.DB3_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.PleaseSelect, .DB3_First))
                        If Math.Round(.DB3_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.PleaseSelect, .DB3_Second))
                        If Math.Round(.DB3_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.PleaseSelect, .DB3_Third))
                        If Math.Round(.DB3_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.PleaseSelect, .DB3_Fourth))
                        If Math.Round(.DB3_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.PleaseSelect, .DB3_Fifth))
                        If Math.Round(.DB3_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.PleaseSelect, .DB3_Sixth))
                    End With

                    ' The DB4 row with the same PleaseSelect tagging. Order of addition still
                    ' follows the slot order, which is the only trace of the original slot that
                    ' remains in the list.
                    With Me.PartD
                        If Math.Round(.DB4_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.PleaseSelect, .DB4_First))
                        If Math.Round(.DB4_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.PleaseSelect, .DB4_Second))
                        If Math.Round(.DB4_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.PleaseSelect, .DB4_Third))
                        If Math.Round(.DB4_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.PleaseSelect, .DB4_Fourth))
                        If Math.Round(.DB4_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.PleaseSelect, .DB4_Fifth))
                        If Math.Round(.DB4_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.PleaseSelect, .DB4_Sixth))
                    End With

                    ' The DB5 row, again with PleaseSelect for every qualifying slot.
                    With Me.PartD
                        If Math.Round(.DB5_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.PleaseSelect, .DB5_First))
                        If Math.Round(.DB5_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.PleaseSelect, .DB5_Second))
                        If Math.Round(.DB5_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.PleaseSelect, .DB5_Third))
                        If Math.Round(.DB5_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.PleaseSelect, .DB5_Fourth))
                        If Math.Round(.DB5_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.PleaseSelect, .DB5_Fifth))
                        If Math.Round(.DB5_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.PleaseSelect, .DB5_Sixth))
                    End With

                    ' The DB6 row, again with PleaseSelect for every qualifying slot.
                    With Me.PartD
                        If Math.Round(.DB6_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.PleaseSelect, .DB6_First))
                        If Math.Round(.DB6_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.PleaseSelect, .DB6_Second))
                        If Math.Round(.DB6_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.PleaseSelect, .DB6_Third))
                        If Math.Round(.DB6_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.PleaseSelect, .DB6_Fourth))
                        If Math.Round(.DB6_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.PleaseSelect, .DB6_Fifth))
                        If Math.Round(.DB6_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.PleaseSelect, .DB6_Sixth))
                    End With

                    ' The DB7 row finishes the fallback branch. Like the other branches, it can
                    ' add anywhere from zero to six entries.
                    With Me.PartD
                        If Math.Round(.DB7_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.PleaseSelect, .DB7_First))
                        If Math.Round(.DB7_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.PleaseSelect, .DB7_Second))
                        If Math.Round(.DB7_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.PleaseSelect, .DB7_Third))
                        If Math.Round(.DB7_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.PleaseSelect, .DB7_Fourth))
                        If Math.Round(.DB7_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.PleaseSelect, .DB7_Fifth))
                        If Math.Round(.DB7_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.PleaseSelect, .DB7_Sixth))
                    End With
            End Select

            ' True is returned when the scan finishes, even if no slot qualified and nothing was
            ' added. An unchanged list is therefore a normal outcome, not an error.
            Return True

        Catch ex As Exception
            ' The amount of detail shown depends on whether a debugger is attached: a full message
            ' with the stack trace when debugging, and the message alone otherwise.
            If Debugger.IsAttached Then
                ' In the format string, {0} is the line break, {1} the method label, {2} the
                ' exception message and {3} the stack trace. The message box offers OK and Cancel,
                ' but the choice is not read, so both lead to the False return below.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "DBAutoFillMonthly ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Outside a debugger, only the label and the exception message are shown, with an
                ' information icon and a single OK button.
                MessageBox.Show("DBAutoFillMonthly " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' False tells the caller that the fill stopped early. Because nothing is rolled back,
            ' the caller must discard or clear the list if a partial result is not acceptable.
            Return False
        End Try
    End Function

#End Region

End Class
