' Turns the duty-credit adjustment amounts held in PartD into entries for a caller-supplied
' binding list of clsHDocuments. It reads each of the DB3 to DB7 amounts, both the First and the
' Second value, and appends an entry for each amount that rounds to at least 1. ReturnPeriod
' decides which challan periods those entries carry. Failures are reported in a message box, and
' the function then returns False instead of throwing.
Imports EvsaTia.clsGlobal
Imports System.IO
Imports System.Xml.Serialization
Imports System.Security.Cryptography

Partial Public Class clsReturn
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Document"
    ''' <summary>
    ''' Appends to the caller's list and never clears it, so entries already in the list stay, and
    ''' calling this twice adds every qualifying amount twice. The list can hold up to ten new
    ''' entries, two for each of DB3, DB4, DB5, DB6 and DB7. The result is True when all checks
    ''' finish and False when an exception is caught.
    ''' </summary>
    Private Function DB_AutoFillQuarter(ByRef _HDocumentList As System.ComponentModel.BindingList(Of EvsaTia.clsHDocuments)) As Boolean
        Try
            ' Each branch applies the same ten checks in the same order. Only the challan period
            ' given to the First and Second amounts changes from branch to branch.
            Select Case ReturnPeriod
                Case enmST_Return_Period.Quarter_Apr_Jun, enmST_Return_Period.Quarter_Jul_Sep
                    With PartD
                        ' Math.Round uses its default banker's rounding, so an amount is kept only
                        ' if it rounds to 1 or more. For example, 0.5 rounds to 0 and is skipped,
                        ' 0.51 rounds to 1 and is kept, and any zero or negative amount is
                        ' skipped. The entry stores the unrounded amount, not the rounded one.
                        If Math.Round(.DB3_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.Apr_Jun, .DB3_First))
                        If Math.Round(.DB3_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.Jul_Sep, .DB3_Second))
                        If Math.Round(.DB4_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.Apr_Jun, .DB4_First))
                        If Math.Round(.DB4_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.Jul_Sep, .DB4_Second))
                        If Math.Round(.DB5_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.Apr_Jun, .DB5_First))
                        If Math.Round(.DB5_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.Jul_Sep, .DB5_Second))
                        If Math.Round(.DB6_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.Apr_Jun, .DB6_First))
                        If Math.Round(.DB6_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.Jul_Sep, .DB6_Second))
                        If Math.Round(.DB7_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.Apr_Jun, .DB7_First))
                        If Math.Round(.DB7_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.Jul_Sep, .DB7_Second))
                    End With
                ' In this quarter, First amounts are tagged Oct_Dec and Second amounts are tagged
                ' Jan_Mar. Both the Apr_Jun and Jul_Sep return periods share the branch above,
                ' where First goes to Apr_Jun and Second goes to Jul_Sep.
                Case enmST_Return_Period.Quarter_Oct_Dec
                    With PartD
                        If Math.Round(.DB3_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.Oct_Dec, .DB3_First))
                        If Math.Round(.DB3_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.Jan_Mar, .DB3_Second))
                        If Math.Round(.DB4_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.Oct_Dec, .DB4_First))
                        If Math.Round(.DB4_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.Jan_Mar, .DB4_Second))
                        If Math.Round(.DB5_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.Oct_Dec, .DB5_First))
                        If Math.Round(.DB5_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.Jan_Mar, .DB5_Second))
                        If Math.Round(.DB6_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.Oct_Dec, .DB6_First))
                        If Math.Round(.DB6_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.Jan_Mar, .DB6_Second))
                        If Math.Round(.DB7_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.Oct_Dec, .DB7_First))
                        If Math.Round(.DB7_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.Jan_Mar, .DB7_Second))
                    End With
                ' For any other return period, both the First and Second amounts are added with
                ' the PleaseSelect challan period. The user must then choose the period for those
                ' entries.
                Case Else
                    With PartD
                        If Math.Round(.DB3_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.PleaseSelect, .DB3_First))
                        If Math.Round(.DB3_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A, enmHChallanPeriods.PleaseSelect, .DB3_Second))
                        If Math.Round(.DB4_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.PleaseSelect, .DB4_First))
                        If Math.Round(.DB4_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63, enmHChallanPeriods.PleaseSelect, .DB4_Second))
                        If Math.Round(.DB5_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.PleaseSelect, .DB5_First))
                        If Math.Round(.DB5_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A, enmHChallanPeriods.PleaseSelect, .DB5_Second))
                        If Math.Round(.DB6_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.PleaseSelect, .DB6_First))
                        If Math.Round(.DB6_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C, enmHChallanPeriods.PleaseSelect, .DB6_Second))
                        If Math.Round(.DB7_First) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.PleaseSelect, .DB7_First))
                        If Math.Round(.DB7_Second) >= 1 Then _HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess, enmHChallanPeriods.PleaseSelect, .DB7_Second))
                    End With
            End Select

            ' Reached only if every check and Add finished without an exception.
            Return True

        Catch ex As Exception
            ' With a debugger attached, the message includes the method label, the error text and
            ' the stack trace on separate lines. In the format string, {0} is the line break. The
            ' button the user presses is not read.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", _
                                                Environment.NewLine, _
                                                "DBAutoFillQuarter ", _
                                                ex.Message, _
                                                 ex.StackTrace), _
                                                "Dortaza easy to e-file ST3", _
                                                 MessageBoxButtons.OKCancel, _
                                                 MessageBoxIcon.Stop)
            Else
                ' Without a debugger, only the method label and the exception message are shown.
                MessageBox.Show("DBAutoFillQuarter " & ex.Message, _
                                                "Dortaza easy to e-file ST3", _
                                                 MessageBoxButtons.OK, _
                                                 MessageBoxIcon.Information)
            End If
            ' Any entries added before the exception stay in the caller's list, so a False result
            ' can come with a partly filled list.
            Return False
        End Try
    End Function
#End Region


End Class
