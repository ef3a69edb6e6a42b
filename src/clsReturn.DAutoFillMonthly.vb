Option Strict On
Imports System.Math
Partial Public Class clsReturn
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>Auto Fill input data prepared in Part D into Pay Entry list</summary>
    ''' <remarks>Generate Pay Entry List for Monthly pattern</remarks>
    Private Function DAutoFillMonthly(ByRef _HDocumentList As System.ComponentModel.BindingList(Of clsHDocuments)) As Boolean
        ' _ret starts as False, the Boolean default, and is set to True only after the whole
        ' Select Case has finished. Any exception raised while filling the list therefore makes
        ' the method return False.
        Dim _ret As Boolean
        ' Entries are appended one at a time and the Catch removes nothing. If an Add or a PartD
        ' read throws partway through, the entries added before it stay in the caller's list. If
        ' PartD is Nothing, the first member read inside a With block throws
        ' NullReferenceException, which ends up in the Catch.
        Try
            ' ReturnPeriod only decides which challan period each of the six Part D columns is
            ' tagged with. The rows D3 to D7, the threshold test and the order of appends are the
            ' same in every branch. Each row adds at most six entries, so one call adds between 0
            ' and 30 items. The list is never cleared, so calling this twice on the same list adds
            ' every qualifying entry twice.
            Select Case ReturnPeriod
                ' K and H are handled identically. In both, the columns First through Sixth map in
                ' order to April through September, so column position decides the month.
                Case enmST_Return_Period.K_Monthly_First_Preceding_Year_Apr_May_Jun_Jul_Aug_Sep, enmST_Return_Period.H_Monthly_Second_Prec_Year_Apr_May_Jun_Jul_Aug_Sep
                    ' Entries go in row by row and then month by month. All qualifying D3 entries
                    ' come before any D4 entry, and within a row April comes before May, and so
                    ' on.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D3_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.April, .D3_First))
                        ' Round is Math.Round with its default midpoint rule, which rounds halves
                        ' to the even integer. So 0.4 and 0.5 both become 0 and are skipped, 0.6
                        ' becomes 1 and is added, and zero or negative amounts are never added.
                        ' The unrounded value is what gets stored: D3_Second = 0.75 adds a May
                        ' entry of 0.75, not 1.
                        If Round(.D3_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.May, .D3_Second))
                        ' Worked case: D3_Third = 2500.49 rounds to 2500, which passes the test,
                        ' so a June entry carrying 2500.49 is appended.
                        If Round(.D3_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.June, .D3_Third))
                        If Round(.D3_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.July, .D3_Fourth))
                        If Round(.D3_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.August, .D3_Fifth))
                        ' The Sixth column is the last month of this half-year, September. No
                        ' later column exists, so a row never yields more than six entries.
                        If Round(.D3_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.September, .D3_Sixth))
                    End With
                    ' The D4 row repeats the D3 pattern with its own payment type. Its entries
                    ' always land after every D3 entry appended by this call.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D4_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.April, .D4_First))
                        ' The month comes only from the column position, never from the amount.
                        ' D4_Second always pairs with May in this branch.
                        If Round(.D4_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.May, .D4_Second))
                        If Round(.D4_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.June, .D4_Third))
                        If Round(.D4_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.July, .D4_Fourth))
                        If Round(.D4_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.August, .D4_Fifth))
                        ' Worked case: D4_Sixth = 1.5 rounds to 2 and is added for September with
                        ' 1.5. D4_Sixth = 0.5 rounds to 0 and adds nothing.
                        If Round(.D4_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.September, .D4_Sixth))
                    End With
                    ' The D5 row uses the same threshold and the same April to September mapping
                    ' as the rows before it.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D5_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.April, .D5_First))
                        ' If both D5_First and D5_Second are 0, this row contributes only the
                        ' months from June onward that pass the test.
                        If Round(.D5_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.May, .D5_Second))
                        If Round(.D5_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.June, .D5_Third))
                        If Round(.D5_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.July, .D5_Fourth))
                        If Round(.D5_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.August, .D5_Fifth))
                        If Round(.D5_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.September, .D5_Sixth))
                    End With
                    ' The D6 row follows the same rule. Its entries come after all qualifying D5
                    ' entries.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D6_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.April, .D6_First))
                        ' A value read through the With block is evaluated twice on this line,
                        ' once inside Round and once as the stored amount. Both reads return the
                        ' same PartD member.
                        If Round(.D6_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.May, .D6_Second))
                        If Round(.D6_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.June, .D6_Third))
                        If Round(.D6_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.July, .D6_Fourth))
                        If Round(.D6_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.August, .D6_Fifth))
                        If Round(.D6_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.September, .D6_Sixth))
                    End With
                    ' D7 is the last row filled. Within each branch, its entries are the final
                    ' ones appended by this call.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D7_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.April, .D7_First))
                        If Round(.D7_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.May, .D7_Second))
                        If Round(.D7_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.June, .D7_Third))
                        If Round(.D7_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.July, .D7_Fourth))
                        If Round(.D7_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.August, .D7_Fifth))
                        ' This is the last append of the K/H branch. Control then skips to after
                        ' End Select.
                        If Round(.D7_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.September, .D7_Sixth))
                    End With
                ' J covers October through March. The Fourth column maps to January, which falls
                ' in the next calendar year. Only the month enum is passed to clsHDocuments, so no
                ' year is attached here.
                Case enmST_Return_Period.J_Monthly_First_Succeeding_Year_Oct_Nov_Dec_Jan_Feb_Mar
                    ' This branch uses the same rows, thresholds and append order as the April to
                    ' September branch. Only the month assigned to each column position differs.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D3_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.October, .D3_First))
                        ' Worked case: with ReturnPeriod = J, D3_Second = 800.2 rounds to 800 and
                        ' is added as a November entry of 800.2.
                        If Round(.D3_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.November, .D3_Second))
                        If Round(.D3_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.December, .D3_Third))
                        ' The Fourth column pairs with January here, but with July in the K/H
                        ' branch.
                        If Round(.D3_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.January, .D3_Fourth))
                        If Round(.D3_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.February, .D3_Fifth))
                        If Round(.D3_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.March, .D3_Sixth))
                    End With
                    ' The D4 row for the October to March half-year. Its entries follow every D3
                    ' entry added above.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D4_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.October, .D4_First))
                        If Round(.D4_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.November, .D4_Second))
                        If Round(.D4_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.December, .D4_Third))
                        ' Worked case: D4_Fourth = 0.49 rounds to 0, so no January entry is added
                        ' for this row, whatever the other five columns hold.
                        If Round(.D4_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.January, .D4_Fourth))
                        If Round(.D4_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.February, .D4_Fifth))
                        If Round(.D4_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.March, .D4_Sixth))
                    End With
                    ' The D5 row for October to March, with the same threshold of a rounded value
                    ' of at least 1.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D5_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.October, .D5_First))
                        If Round(.D5_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.November, .D5_Second))
                        If Round(.D5_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.December, .D5_Third))
                        If Round(.D5_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.January, .D5_Fourth))
                        If Round(.D5_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.February, .D5_Fifth))
                        ' The Sixth column maps to March, the last month of this half-year.
                        If Round(.D5_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.March, .D5_Sixth))
                    End With
                    ' The D6 row, with the same pattern and ordering.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D6_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.October, .D6_First))
                        If Round(.D6_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.November, .D6_Second))
                        If Round(.D6_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.December, .D6_Third))
                        If Round(.D6_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.January, .D6_Fourth))
                        If Round(.D6_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.February, .D6_Fifth))
                        If Round(.D6_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.March, .D6_Sixth))
                    End With
                    ' The D7 row closes the J branch. Its entries are the last appended for this
                    ' period.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D7_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.October, .D7_First))
                        If Round(.D7_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.November, .D7_Second))
                        If Round(.D7_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.December, .D7_Third))
                        If Round(.D7_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.January, .D7_Fourth))
                        If Round(.D7_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.February, .D7_Fifth))
                        ' Final append of the J branch. If it succeeds, execution continues to set
                        ' _ret to True.
                        If Round(.D7_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.March, .D7_Sixth))
                    End With
                ' Any ReturnPeriod other than K, H or J still produces entries, but each one is
                ' tagged PleaseSelect instead of a month. Within one row, the six entries can then
                ' be told apart only by amount and position in the list.
                Case Else
                    ' The threshold and the D3 to D7 order are unchanged here. Only the period
                    ' argument is fixed at PleaseSelect.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D3_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .D3_First))
                        ' Worked case: for an unlisted ReturnPeriod, D3_First = 10 and D3_Second =
                        ' 20 add two D3 entries that both carry PleaseSelect. The first holds 10
                        ' and the second 20, in that order.
                        If Round(.D3_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .D3_Second))
                        If Round(.D3_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .D3_Third))
                        If Round(.D3_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .D3_Fourth))
                        If Round(.D3_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .D3_Fifth))
                        If Round(.D3_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .D3_Sixth))
                    End With
                    ' The D4 row under the fallback branch, again with every entry tagged
                    ' PleaseSelect.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D4_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .D4_First))
                        If Round(.D4_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .D4_Second))
                        If Round(.D4_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .D4_Third))
                        If Round(.D4_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .D4_Fourth))
                        If Round(.D4_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .D4_Fifth))
                        If Round(.D4_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .D4_Sixth))
                    End With
                    ' The D5 row under the fallback branch. The same rounded-at-least-1 test
                    ' decides each of the six appends.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D5_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .D5_First))
                        If Round(.D5_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .D5_Second))
                        If Round(.D5_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .D5_Third))
                        If Round(.D5_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .D5_Fourth))
                        If Round(.D5_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .D5_Fifth))
                        If Round(.D5_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .D5_Sixth))
                    End With
                    ' The D6 row under the fallback branch.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D6_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .D6_First))
                        If Round(.D6_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .D6_Second))
                        If Round(.D6_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .D6_Third))
                        If Round(.D6_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .D6_Fourth))
                        If Round(.D6_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .D6_Fifth))
                        If Round(.D6_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .D6_Sixth))
                    End With
                    ' The D7 row under the fallback branch. This is the last group the method can
                    ' append.
                    With PartD
                        'Pay Entry Refund
                        If Round(.D7_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .D7_First))
                        If Round(.D7_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .D7_Second))
                        If Round(.D7_Third) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .D7_Third))
                        If Round(.D7_Fourth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .D7_Fourth))
                        If Round(.D7_Fifth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .D7_Fifth))
                        ' Last possible append of the whole method.
                        If Round(.D7_Sixth) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .D7_Sixth))
                    End With
            End Select
            ' This line is reached only when every read and every Add in the chosen branch
            ' completed without throwing.
            _ret = True
        Catch ex As Exception
            ' With a debugger attached, the message box shows the method name, the error text and
            ' the stack trace on separate lines. Argument 0 supplies the line breaks and argument
            ' 1 the name. Without a debugger, only the name and the message are shown. Either way
            ' the user must dismiss the box before the method returns.
            If Debugger.IsAttached Then MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "DAutoFillMonthly ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) Else MessageBox.Show("DAutoFillMonthly " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returning False tells the caller the fill did not finish. Entries added before the
            ' exception remain in the list.
            _ret = False
        End Try
        ' The only exit point. The result is True when the Select Case completed and False when an
        ' exception was caught.
        Return _ret
    End Function

End Class
