' Keeps the derived columns of two binding lists, abatement rows and exemption rows, up to date by
' listening to their ListChanged events and calling the matching recalculation routines. Each list
' has a B1 and a B2 set of amount columns. Adding or deleting a row, or changing a percent,
' recalculates both sets. Changing an amount property recalculates only the set that property
' belongs to. Four busy flags, shared by both handlers, can suppress each recalculation, and any
' exception ends as a message box rather than propagating out of the event.
Imports System.Collections.Generic

Imports System.Windows.Forms
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.ComponentModel




Partial Public Class clsServicePart
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Checked before every recalculation call in this file: while a flag is True, the matching
    ''' recalculation is skipped for every event type handled here.
    ''' </summary>
    Private IsBusyInCalculatingAbtColsB1 As Boolean
    Private IsBusyInCalculatingExcColsB1 As Boolean
    Private IsBusyInCalculatingAbtColsB2 As Boolean
    Private IsBusyInCalculatingExcColsB2 As Boolean

    ''' <summary>
    ''' Routes each list change to RecalculateAbateColsB1, RecalculateAbateColsB2, both, or neither,
    ''' depending on the change type and the changed property name.
    ''' </summary>
    Private Sub AbatementList_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles _AbatementGridBindingList.ListChanged
        Try
            Select Case e.ListChangedType
                ' Schema changes to the list's property descriptors match this empty case on
                ' purpose, so they trigger no recalculation.
                Case System.ComponentModel.ListChangedType.PropertyDescriptorAdded, System.ComponentModel.ListChangedType.PropertyDescriptorDeleted, System.ComponentModel.ListChangedType.PropertyDescriptorChanged
                Case System.ComponentModel.ListChangedType.ItemDeleted
                    If IsBusyInCalculatingAbtColsB1 = False Then RecalculateAbateColsB1()
                    If IsBusyInCalculatingAbtColsB2 = False Then RecalculateAbateColsB2()
                Case System.ComponentModel.ListChangedType.ItemAdded
                    If IsBusyInCalculatingAbtColsB1 = False Then RecalculateAbateColsB1()
                    If IsBusyInCalculatingAbtColsB2 = False Then RecalculateAbateColsB2()
                Case System.ComponentModel.ListChangedType.ItemChanged
                    ' Properties not named in the cases below fall through without a
                    ' recalculation.
                    Select Case e.PropertyDescriptor.Name
                        ' A percent change can affect amounts in both column sets, so both are
                        ' recalculated.
                        Case "Percent"
                            If IsBusyInCalculatingAbtColsB1 = False Then RecalculateAbateColsB1()
                            If IsBusyInCalculatingAbtColsB2 = False Then RecalculateAbateColsB2()

                        ' Any change to a B1 total, applicable amount or staged amount
                        ' recalculates only the B1 set.
                        Case "AbtAmountTotal", "AbtAmountApplicableTotal", "AbtAmountApplicableFirst", "AbtAmountApplicableSecond", "AbtAmountApplicableThird", "AbtAmountApplicableFourth", "AbtAmountApplicableFifth", "AbtAmountApplicableSixth", "AbtAmountFirst", "AbtAmountSecond", "AbtAmountThird", "AbtAmountFourth", "AbtAmountFifth", "AbtAmountSixth"
                            If IsBusyInCalculatingAbtColsB1 = False Then RecalculateAbateColsB1()

                        ' The B2 counterparts recalculate only the B2 set.
                        Case "AbtAmountB2Total", "AbtAmountApplicableB2Total", "AbtAmountApplicableB2First", "AbtAmountApplicableB2Second", "AbtAmountApplicableB2Third", "AbtAmountApplicableB2Fourth", "AbtAmountApplicableB2Fifth", "AbtAmountApplicableB2Sixth", "AbtAmountB2First", "AbtAmountB2Second", "AbtAmountB2Third", "AbtAmountB2Fourth", "AbtAmountB2Fifth", "AbtAmountB2Sixth"
                            If IsBusyInCalculatingAbtColsB2 = False Then RecalculateAbateColsB2()

                    End Select

            End Select
        Catch ex As Exception
            ' Errors from any recalculation are reported to the user here instead of escaping the
            ' ListChanged event.
            MessageBox.Show("Abatement List Change " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    ''' <summary>
    ''' Mirrors the abatement handler for the exemption list, with an extra step that sets
    ''' percentages on each newly added row.
    ''' </summary>
    Private Sub ExcemptionList_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles _ExcemptionGridBindingList.ListChanged
        Try
            Select Case e.ListChangedType
                Case System.ComponentModel.ListChangedType.PropertyDescriptorAdded, System.ComponentModel.ListChangedType.PropertyDescriptorDeleted, System.ComponentModel.ListChangedType.PropertyDescriptorChanged
                Case System.ComponentModel.ListChangedType.ItemAdded
                    Try
                        ' NewIndex is the position of the added row, so the row being set up is
                        ' the one just inserted.
                        Dim m As clsNotificationSerialNoRow = _ExcemptionGridBindingList.Item(e.NewIndex)
                        ' Seeds the new row with the provider and receiver reverse-charge
                        ' percentages. Any failure here is swallowed, so the recalculations below
                        ' still run for the added row.
                        m.ChangePercents(ProviderCalculator.ProviderReverseChargePercentage, ReceiverCalculator.ProviderReverseChargePercentage, False, True)
                    Catch ex As Exception
                    End Try

                    If IsBusyInCalculatingExcColsB1 = False Then RecalculateExcemptionColsB1()
                    If IsBusyInCalculatingExcColsB2 = False Then RecalculateExcemptionColsB2()
                Case System.ComponentModel.ListChangedType.ItemDeleted
                    If IsBusyInCalculatingExcColsB1 = False Then RecalculateExcemptionColsB1()
                    If IsBusyInCalculatingExcColsB2 = False Then RecalculateExcemptionColsB2()
                Case System.ComponentModel.ListChangedType.ItemChanged
                    Select Case e.PropertyDescriptor.Name
                        ' Both the provider percent and the receiver percent feed the two column
                        ' sets.
                        Case "Percent", "PercentReceiver"

                            If IsBusyInCalculatingExcColsB1 = False Then RecalculateExcemptionColsB1()
                            If IsBusyInCalculatingExcColsB2 = False Then RecalculateExcemptionColsB2()

                        ' Exemption B1 amount properties recalculate only the B1 set.
                        Case "ExcAmountTotal", "ExcAmountApplicableTotal", "ExcAmountApplicableFirst", "ExcAmountApplicableSecond", "ExcAmountApplicableThird", "ExcAmountApplicableFourth", "ExcAmountApplicableFifth", "ExcAmountApplicableSixth", "ExcAmountFirst", "ExcAmountSecond", "ExcAmountThird", "ExcAmountFourth", "ExcAmountFifth", "ExcAmountSixth"

                            If IsBusyInCalculatingExcColsB1 = False Then RecalculateExcemptionColsB1()

                        ' Exemption B2 amount properties recalculate only the B2 set.
                        Case "ExcAmountB2Total", "ExcAmountApplicableB2Total", "ExcAmountApplicableB2First", "ExcAmountApplicableB2Second", "ExcAmountApplicableB2Third", "ExcAmountApplicableB2Fourth", "ExcAmountApplicableB2Fifth", "ExcAmountApplicableB2Sixth", "ExcAmountB2First", "ExcAmountB2Second", "ExcAmountB2Third", "ExcAmountB2Fourth", "ExcAmountB2Fifth", "ExcAmountB2Sixth"
                            If IsBusyInCalculatingExcColsB2 = False Then RecalculateExcemptionColsB2()

                    End Select
            End Select
        Catch ex As Exception
            ' Reports failures from the recalculations or the property-name dispatch. Failures
            ' from the row setup above were already swallowed.
            MessageBox.Show("Excemption List Change " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub



End Class
