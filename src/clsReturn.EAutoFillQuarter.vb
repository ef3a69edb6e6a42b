' Converts the ten amounts held in PartE (a first and a second portion for each of E3 through E7)
' into clsHDocuments entries that are appended to the caller's binding list. Each entry carries a
' pay-entry kind and a challan period. ReturnPeriod picks the pair of periods: First_Half and year
' use Apr_Jun and Jul_Sep, Second_Half uses Oct_Dec and Jan_Mar, and any other value uses
' PleaseSelect for both portions. Amounts that round below 1 are skipped. The method only appends
' and never clears the list, so calling it twice on the same list adds every qualifying entry
' twice.
Partial Public Class clsReturn
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Only Add is called on the list, so the caller's own list object receives the new entries.
    ''' Entries arrive in a fixed order: E3 first portion, E3 second portion, then E4, E5, E6 and E7
    ''' in turn. Returns True on normal completion and False when an exception is caught.
    ''' </summary>
    Private Function EAutoFillQuarter(ByRef _HDocumentList As Global.System.ComponentModel.BindingList(Of clsHDocuments)) As Boolean
        Try
            ' Only the challan period differs between the three branches; the amounts, pay-entry
            ' kinds and skip threshold are the same in each.
            Select Case ReturnPeriod
                Case enmST_Return_Period.First_Half, enmST_Return_Period.year
                    With PartE
                        ' Math.Round defaults to rounding half to even, so the test works like
                        ' this: 0.5 rounds to 0 and is skipped, 0.6 rounds to 1 and is kept, and
                        ' 1.5 rounds to 2 and is kept. Zero and negative amounts never pass the
                        ' test.
                        If Math.Round(.E3_First) >= 1 Then
                            ' The stored amount is the unrounded value, so a kept 0.6 is recorded
                            ' as 0.6, not 1.
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.Apr_Jun, .E3_First))
                        End If
                        If Math.Round(.E3_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.Jul_Sep, .E3_Second))
                        End If
                        If Math.Round(.E4_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.Apr_Jun, .E4_First))
                        End If
                        If Math.Round(.E4_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.Jul_Sep, .E4_Second))
                        End If
                        If Math.Round(.E5_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.Apr_Jun, .E5_First))
                        End If
                        If Math.Round(.E5_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.Jul_Sep, .E5_Second))
                        End If
                        If Math.Round(.E6_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.Apr_Jun, .E6_First))
                        End If
                        If Math.Round(.E6_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.Jul_Sep, .E6_Second))
                        End If
                        If Math.Round(.E7_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.Apr_Jun, .E7_First))
                        End If
                        If Math.Round(.E7_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.Jul_Sep, .E7_Second))
                        End If
                    End With
                ' In this branch the first portion of each pair goes to Oct_Dec and the second
                ' portion to Jan_Mar. This mirrors the Apr_Jun and Jul_Sep split used above.
                Case enmST_Return_Period.Second_Half
                    With PartE
                        If Math.Round(.E3_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.Oct_Dec, .E3_First))
                        End If
                        If Math.Round(.E3_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.Jan_Mar, .E3_Second))
                        End If

                        If Math.Round(.E4_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.Oct_Dec, .E4_First))
                        End If
                        If Math.Round(.E4_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.Jan_Mar, .E4_Second))
                        End If

                        If Math.Round(.E5_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.Oct_Dec, .E5_First))
                        End If
                        If Math.Round(.E5_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.Jan_Mar, .E5_Second))
                        End If

                        If Math.Round(.E6_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.Oct_Dec, .E6_First))
                        End If
                        If Math.Round(.E6_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.Jan_Mar, .E6_Second))
                        End If

                        If Math.Round(.E7_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.Oct_Dec, .E7_First))
                        End If
                        If Math.Round(.E7_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.Jan_Mar, .E7_Second))
                        End If
                    End With

                ' Reached for any ReturnPeriod other than First_Half, year or Second_Half. Both
                ' portions of a pair get PleaseSelect, so when both qualify, two entries with the
                ' same kind and period are added and differ only in amount.
                Case Else
                    With PartE
                        If Math.Round(.E3_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .E3_First))
                        End If
                        If Math.Round(.E3_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A, enmHChallanPeriods.PleaseSelect, .E3_Second))
                        End If

                        If Math.Round(.E4_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .E4_First))
                        End If
                        If Math.Round(.E4_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3, enmHChallanPeriods.PleaseSelect, .E4_Second))
                        End If

                        If Math.Round(.E5_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .E5_First))
                        End If
                        If Math.Round(.E5_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A, enmHChallanPeriods.PleaseSelect, .E5_Second))
                        End If

                        If Math.Round(.E6_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .E6_First))
                        End If
                        If Math.Round(.E6_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C, enmHChallanPeriods.PleaseSelect, .E6_Second))
                        End If

                        If Math.Round(.E7_First) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .E7_First))
                        End If
                        ' This is the last check of the branch. With every amount at 1 or more,
                        ' ten entries are added, whichever branch runs.
                        If Math.Round(.E7_Second) >= 1 Then
                            _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment, enmHChallanPeriods.PleaseSelect, .E7_Second))
                        End If
                    End With
            End Select
            ' Returns True even when no amount reached the threshold and nothing was added.
            Return True
        Catch ex As Exception
            ' With a debugger attached, the message shows the method name, the error text and the
            ' stack trace on separate lines; in the format string, {0} is the line break and {1}
            ' is the method name. The OK/Cancel choice is not read. Without a debugger, only the
            ' method name and message are shown.
            If Debugger.IsAttached Then : MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "EAutoFillQuarter ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else : MessageBox.Show("EAutoFillQuarter " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Any entries appended before the exception stay in the list, so a False result can
            ' come with a partly filled list.
            Return False
        End Try
    End Function

End Class
