' Turns the amounts held in PartF into rows of a caller-supplied list of clsHDocuments, one row
' per pay entry and challan period. FAutoFillQuarter reads ReturnPeriod to decide which pair of
' quarters the First and Second amounts of each of F3 through F7 belong to. It then appends a row
' only for amounts that round to at least 1. The list is shared with the caller and is only
' appended to, so the caller sees the new rows after the call and decides what to do with anything
' already in it. Failures are reported through a message box and a False result rather than an
' exception.
Partial Public Class clsReturn

#Region "Part C"

    ''' <summary>
    ''' Appends up to ten rows, two for each of F3, F4, F5, F6 and F7, in that order with First
    ''' before Second, so the list order follows the PartF field order. Nothing is removed or
    ''' checked for duplicates, so calling it twice on the same list adds the same rows twice.
    ''' </summary>
    Private Function FAutoFillQuarter(ByRef _HDocumentList As System.ComponentModel.BindingList(Of clsHDocuments)) As Boolean


        Try

            ' ReturnPeriod decides only the challan period attached to each row; the pay entry
            ' kind and the amount are the same in all three branches.
            Select Case ReturnPeriod
                ' For a full-year or part-year return, each First amount is filed under April to
                ' June and each Second amount under July to September.
                Case enmST_Return_Period.All_FOUR_Quarters, enmST_Return_Period.Part_Year
                    With PartF
                        ' Math.Round here uses the default banker's rounding, so the test keeps
                        ' amounts greater than 0.5: 0.6 rounds to 1 and is added, 0.5 rounds to 0
                        ' and is skipped, 1.5 rounds to 2 and is added. Zero and negative amounts
                        ' are never added.
                        If Math.Round(.F3_First) >= 1 Then
                            ' The row carries the unrounded amount, so 0.6 is stored as 0.6;
                            ' rounding only decides whether the row is created.
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A, enmHChallanPeriods.Apr_Jun, .F3_First))
                        End If
                        If Math.Round(.F3_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A, enmHChallanPeriods.Jul_Sep, .F3_Second))
                        End If
                        If Math.Round(.F4_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3, enmHChallanPeriods.Apr_Jun, .F4_First))
                        End If
                        If Math.Round(.F4_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3, enmHChallanPeriods.Jul_Sep, .F4_Second))
                        End If
                        If Math.Round(.F5_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A, enmHChallanPeriods.Apr_Jun, .F5_First))
                        End If
                        If Math.Round(.F5_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A, enmHChallanPeriods.Jul_Sep, .F5_Second))
                        End If
                        If Math.Round(.F6_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C, enmHChallanPeriods.Apr_Jun, .F6_First))
                        End If
                        If Math.Round(.F6_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C, enmHChallanPeriods.Jul_Sep, .F6_Second))
                        End If
                        If Math.Round(.F7_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment, enmHChallanPeriods.Apr_Jun, .F7_First))
                        End If
                        If Math.Round(.F7_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment, enmHChallanPeriods.Jul_Sep, .F7_Second))
                        End If
                    End With

                ' For a July to September return the same First and Second amounts move to the
                ' later half of the year: First goes to October to December and Second to January
                ' to March.
                Case enmST_Return_Period.Quarter_Two_July_To_September
                    With PartF
                        If Math.Round(.F3_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A, enmHChallanPeriods.Oct_Dec, .F3_First))
                        End If
                        If Math.Round(.F3_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A, enmHChallanPeriods.Jan_Mar, .F3_Second))
                        End If
                        If Math.Round(.F4_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3, enmHChallanPeriods.Oct_Dec, .F4_First))
                        End If
                        If Math.Round(.F4_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3, enmHChallanPeriods.Jan_Mar, .F4_Second))
                        End If
                        If Math.Round(.F5_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A, enmHChallanPeriods.Oct_Dec, .F5_First))
                        End If
                        If Math.Round(.F5_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A, enmHChallanPeriods.Jan_Mar, .F5_Second))
                        End If
                        If Math.Round(.F6_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C, enmHChallanPeriods.Oct_Dec, .F6_First))
                        End If
                        If Math.Round(.F6_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C, enmHChallanPeriods.Jan_Mar, .F6_Second))
                        End If
                        If Math.Round(.F7_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment, enmHChallanPeriods.Oct_Dec, .F7_First))
                        End If
                        If Math.Round(.F7_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment, enmHChallanPeriods.Jan_Mar, .F7_Second))
                        End If
                    End With
                ' Any other return period gets no quarter: every row is tagged PleaseSelect, so
                ' the First and Second rows of one field differ only by amount.
                Case Else
                    With PartF
                        If Math.Round(.F3_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .F3_First))
                        End If
                        If Math.Round(.F3_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .F3_Second))
                        End If
                        If Math.Round(.F4_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .F4_First))
                        End If
                        If Math.Round(.F4_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .F4_Second))
                        End If
                        If Math.Round(.F5_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .F5_First))
                        End If
                        If Math.Round(.F5_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .F5_Second))
                        End If
                        If Math.Round(.F6_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .F6_First))
                        End If
                        If Math.Round(.F6_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .F6_Second))
                        End If
                        If Math.Round(.F7_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .F7_First))
                        End If
                        If Math.Round(.F7_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .F7_Second))
                        End If
                    End With
            End Select

            ' True means the Select ran to the end without an exception, even when no amount
            ' passed the test and nothing was added.
            Return True
        Catch ex As Exception
            ' With a debugger attached the message includes the stack trace; the button the user
            ' picks is not read, so OK and Cancel have the same effect.
            If Debugger.IsAttached Then
                ' In the format string {0} is a line break, {1} the method name, {2} the exception
                ' message and {3} the stack trace, giving three lines of text.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "FAutoFillQuarter ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                ' Without a debugger only the method name and the exception message are shown.
                MessageBox.Show("FAutoFillQuarter " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' Rows appended before the exception stay in the caller's list; False tells the caller
            ' the fill stopped part way, not that the list is unchanged.
            Return False
        End Try
    End Function

#End Region


End Class
