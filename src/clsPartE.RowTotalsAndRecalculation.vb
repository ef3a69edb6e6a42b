' Holds an eight-row by six-column grid of Double cells, with a Total for each row, and keeps the
' row and column sums consistent whenever a cell changes. Each cell setter follows the same
' pattern: it ignores an equal value, marks the object changed, raises PropertyChanged, and then
' calls ReCalculate unless a recalculation is already running. ReCalculate writes its results back
' through those same setters, so bindings get a notification for each derived cell that changes.
' The shared IsBusyInCalculating flag stops those nested assignments from starting another pass.
' Rows E1 to E7 are totalled across and row E8 sums them down; when auto-fill is on, row E1 is
' first derived from EduCessPayableTotalRow.
Partial Public Class clsPartE
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Row E8 is a column sum that ReCalculate rewrites from rows E1 to E7. A value assigned here
    ''' outside a recalculation is therefore replaced by the call below, unless it already equals
    ''' that sum, and a second PropertyChanged is raised for the replacement.
    ''' </summary>
    Public Property E8_Third() As Double
        Get
            Return m_E8_Third
        End Get
        Set(value As Double)
            ' The exact inequality test makes reassigning the same number a no-op: no Changed
            ' flag, no event and no recalculation. This lets ReCalculate assign every derived cell
            ' without notifying listeners about cells whose value stayed the same.
            If (m_E8_Third <> value) Then
                m_E8_Third = value
                ' The flag is raised here but is only cleared through the Changed property; none
                ' of the cell setters reset it.
                m_Changed = True
                ' The event fires before ReCalculate runs, so a listener that reads other cells at
                ' this moment still sees the totals from before this change.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E8_Third"))
                ' Inside ReCalculate this flag is True, so assignments made by the calculation
                ' update the field and raise events without starting a nested pass.
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' When AutoFillE1Row is on and EduCessPayableTotalRow is set, ReCalculate overwrites the E1
    ''' cells. An edit here is then replaced by the payable column minus the E2 to E7 cells of the
    ''' same column.
    ''' </summary>
    Public Property E1_Fourth() As Double
        Get
            Return m_E1_Fourth
        End Get
        Set(value As Double)
            If (m_E1_Fourth <> value) Then
                m_E1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E1_Fourth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Cells in rows E2 to E7 are the inputs. Changing one updates its row total, the E8 cell of
    ''' its column and E8_Total, and, with auto-fill on, the E1 cell of its column.
    ''' </summary>
    Public Property E2_Fourth() As Double
        Get
            Return m_E2_Fourth
        End Get
        Set(value As Double)
            If (m_E2_Fourth <> value) Then
                m_E2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E2_Fourth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E3_Fourth() As Double
        Get
            Return m_E3_Fourth
        End Get
        Set(value As Double)
            If (m_E3_Fourth <> value) Then
                m_E3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E3_Fourth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E4_Fourth() As Double
        Get
            Return m_E4_Fourth
        End Get
        Set(value As Double)
            If (m_E4_Fourth <> value) Then
                m_E4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E4_Fourth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E5_Fourth() As Double
        Get
            Return m_E5_Fourth
        End Get
        Set(value As Double)
            If (m_E5_Fourth <> value) Then
                m_E5_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E5_Fourth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E6_Fourth() As Double
        Get
            Return m_E6_Fourth
        End Get
        Set(value As Double)
            If (m_E6_Fourth <> value) Then
                m_E6_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E6_Fourth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E7_Fourth() As Double
        Get
            Return m_E7_Fourth
        End Get
        Set(value As Double)
            If (m_E7_Fourth <> value) Then
                m_E7_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E7_Fourth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E8_Fourth() As Double
        Get
            Return m_E8_Fourth
        End Get
        Set(value As Double)
            If (m_E8_Fourth <> value) Then
                m_E8_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E8_Fourth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E1_Fifth() As Double
        Get
            Return m_E1_Fifth
        End Get
        Set(value As Double)
            If (m_E1_Fifth <> value) Then
                m_E1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E1_Fifth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E2_Fifth() As Double
        Get
            Return m_E2_Fifth
        End Get
        Set(value As Double)
            If (m_E2_Fifth <> value) Then
                m_E2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E2_Fifth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E3_Fifth() As Double
        Get
            Return m_E3_Fifth
        End Get
        Set(value As Double)
            If (m_E3_Fifth <> value) Then
                m_E3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E3_Fifth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E4_Fifth() As Double
        Get
            Return m_E4_Fifth
        End Get
        Set(value As Double)
            If (m_E4_Fifth <> value) Then
                m_E4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E4_Fifth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E5_Fifth() As Double
        Get
            Return m_E5_Fifth
        End Get
        Set(value As Double)
            If (m_E5_Fifth <> value) Then
                m_E5_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E5_Fifth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E6_Fifth() As Double
        Get
            Return m_E6_Fifth
        End Get
        Set(value As Double)
            If (m_E6_Fifth <> value) Then
                m_E6_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E6_Fifth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E7_Fifth() As Double
        Get
            Return m_E7_Fifth
        End Get
        Set(value As Double)
            If (m_E7_Fifth <> value) Then
                m_E7_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E7_Fifth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E8_Fifth() As Double
        Get
            Return m_E8_Fifth
        End Get
        Set(value As Double)
            If (m_E8_Fifth <> value) Then
                m_E8_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E8_Fifth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E1_Sixth() As Double
        Get
            Return m_E1_Sixth
        End Get
        Set(value As Double)
            If (m_E1_Sixth <> value) Then
                m_E1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E1_Sixth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E2_Sixth() As Double
        Get
            Return m_E2_Sixth
        End Get
        Set(value As Double)
            If (m_E2_Sixth <> value) Then
                m_E2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E2_Sixth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E3_Sixth() As Double
        Get
            Return m_E3_Sixth
        End Get
        Set(value As Double)
            If (m_E3_Sixth <> value) Then
                m_E3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E3_Sixth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E4_Sixth() As Double
        Get
            Return m_E4_Sixth
        End Get
        Set(value As Double)
            If (m_E4_Sixth <> value) Then
                m_E4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E4_Sixth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E5_Sixth() As Double
        Get
            Return m_E5_Sixth
        End Get
        Set(value As Double)
            If (m_E5_Sixth <> value) Then
                m_E5_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E5_Sixth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E6_Sixth() As Double
        Get
            Return m_E6_Sixth
        End Get
        Set(value As Double)
            If (m_E6_Sixth <> value) Then
                m_E6_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E6_Sixth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E7_Sixth() As Double
        Get
            Return m_E7_Sixth
        End Get
        Set(value As Double)
            If (m_E7_Sixth <> value) Then
                m_E7_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E7_Sixth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E8_Sixth() As Double
        Get
            Return m_E8_Sixth
        End Get
        Set(value As Double)
            If (m_E8_Sixth <> value) Then
                m_E8_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E8_Sixth"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Row totals are derived by ReCalculate from the six cells of the row, so an outside
    ''' assignment is overwritten by that sum in the call below.
    ''' </summary>
    Public Property E1_Total() As Double
        Get
            Return m_E1_Total
        End Get
        Set(value As Double)
            If (m_E1_Total <> value) Then
                m_E1_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E1_Total"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
                ' This event is raised outside the busy check, so it fires both when ReCalculate
                ' sets E1_Total and after an outside assignment. A single outside assignment that
                ' differs from the row sum raises it twice: first from the nested assignment
                ' inside ReCalculate, then here once the pass has finished.
                RaiseEvent CashPaymentRowChanged(Me, New System.EventArgs)
            End If
        End Set
    End Property
    Public Property E2_Total() As Double
        Get
            Return m_E2_Total
        End Get
        Set(value As Double)
            If (m_E2_Total <> value) Then
                m_E2_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E2_Total"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
                ' This follows the same pattern as E1_Total. When the assignment came from
                ' outside, the event fires only after the recalculation above has completed, so
                ' handlers see the final totals.
                RaiseEvent EduCessCenvatCreditChanged(Me, New System.EventArgs)
            End If
        End Set
    End Property
    Public Property E3_Total() As Double
        Get
            Return m_E3_Total
        End Get
        Set(value As Double)
            If (m_E3_Total <> value) Then
                m_E3_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E3_Total"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E4_Total() As Double
        Get
            Return m_E4_Total
        End Get
        Set(value As Double)
            If (m_E4_Total <> value) Then
                m_E4_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E4_Total"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E5_Total() As Double
        Get
            Return m_E5_Total
        End Get
        Set(value As Double)
            If (m_E5_Total <> value) Then
                m_E5_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E5_Total"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E6_Total() As Double
        Get
            Return m_E6_Total
        End Get
        Set(value As Double)
            If (m_E6_Total <> value) Then
                m_E6_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E6_Total"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property E7_Total() As Double
        Get
            Return m_E7_Total
        End Get
        Set(value As Double)
            If (m_E7_Total <> value) Then
                m_E7_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E7_Total"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' The grand total is the sum of the E1 to E7 row totals, which equals the sum of the E8 column
    ''' cells. ReCalculate replaces any other value assigned here.
    ''' </summary>
    Public Property E8_Total() As Double
        Get
            Return m_E8_Total
        End Get
        Set(value As Double)
            If (m_E8_Total <> value) Then
                m_E8_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E8_Total"))
                If IsBusyInCalculating <> True Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property



    ''' <summary>
    ''' Reports whether any cell setter has stored a new value since the flag was last set to False.
    ''' Assigning it raises no PropertyChanged and runs no recalculation.
    ''' </summary>
    Public Property Changed() As Boolean
        Get
            Return m_Changed
        End Get
        Set(value As Boolean)
            m_Changed = value
        End Set
    End Property
    ''' <summary>
    ''' Recomputes all derived cells in a single pass. It relies on the setters skipping their own
    ''' ReCalculate call while IsBusyInCalculating is True, so each assignment below updates one
    ''' cell without cascading.
    ''' </summary>
    Public Sub ReCalculate()
        ' Guards against re-entry: a nested call returns at once instead of starting a second pass
        ' over the same cells.
        If IsBusyInCalculating = True Then
            Exit Sub
        End If

        ' The flag is set before any assignment so that every setter called below sees that a pass
        ' is in progress.
        IsBusyInCalculating = True

        Try

            ' With auto-fill off, or with no payable row available, the E1 cells are left as
            ' entered and only the totals are refreshed.
            If AutoFillE1Row = True AndAlso EduCessPayableTotalRow IsNot Nothing Then
                ' The payable figures are read from the object returned by Copy, not from
                ' EduCessPayableTotalRow directly.
                Dim EduCessPayableTotal As clsReturnRow = Me.EduCessPayableTotalRow.Copy

                ' E1 takes whatever is left of each payable column after rows E2 to E7. For
                ' example, a FirstColumn of 100 with E2 to E7 First cells summing to 30 gives
                ' E1_First = 70. The result goes negative if those rows exceed the payable amount.
                Me.E1_First = EduCessPayableTotal.FirstColumn - (Me.E2_First + Me.E3_First + Me.E4_First + Me.E5_First + Me.E6_First + Me.E7_First)
                Me.E1_Second = EduCessPayableTotal.SecondColumn - (Me.E2_Second + Me.E3_Second + Me.E4_Second + Me.E5_Second + Me.E6_Second + Me.E7_Second)
                Me.E1_Third = EduCessPayableTotal.ThirdColumn - (Me.E2_Third + Me.E3_Third + Me.E4_Third + Me.E5_Third + Me.E6_Third + Me.E7_Third)
                Me.E1_Fourth = EduCessPayableTotal.FourthColumn - (Me.E2_Fourth + Me.E3_Fourth + Me.E4_Fourth + Me.E5_Fourth + Me.E6_Fourth + Me.E7_Fourth)
                Me.E1_Fifth = EduCessPayableTotal.FifthColumn - (Me.E2_Fifth + Me.E3_Fifth + Me.E4_Fifth + Me.E5_Fifth + Me.E6_Fifth + Me.E7_Fifth)
                Me.E1_Sixth = EduCessPayableTotal.SixthColumn - (Me.E2_Sixth + Me.E3_Sixth + Me.E4_Sixth + Me.E5_Sixth + Me.E6_Sixth + Me.E7_Sixth)

                ' Row totals are computed after the E1 cells so that E1_Total uses the values just
                ' derived. Each assignment goes through its setter, so E1_Total and E2_Total raise
                ' their extra events here when they change.
                Me.E1_Total = Me.E1_First + Me.E1_Second + Me.E1_Third + Me.E1_Fourth + Me.E1_Fifth + Me.E1_Sixth
                Me.E2_Total = Me.E2_First + Me.E2_Second + Me.E2_Third + Me.E2_Fourth + Me.E2_Fifth + Me.E2_Sixth
                Me.E3_Total = Me.E3_First + Me.E3_Second + Me.E3_Third + Me.E3_Fourth + Me.E3_Fifth + Me.E3_Sixth
                Me.E4_Total = Me.E4_First + Me.E4_Second + Me.E4_Third + Me.E4_Fourth + Me.E4_Fifth + Me.E4_Sixth
                Me.E5_Total = Me.E5_First + Me.E5_Second + Me.E5_Third + Me.E5_Fourth + Me.E5_Fifth + Me.E5_Sixth
                Me.E6_Total = Me.E6_First + Me.E6_Second + Me.E6_Third + Me.E6_Fourth + Me.E6_Fifth + Me.E6_Sixth
                Me.E7_Total = Me.E7_First + Me.E7_Second + Me.E7_Third + Me.E7_Fourth + Me.E7_Fifth + Me.E7_Sixth

                ' Column sums of rows E1 to E7 go into E8. With auto-fill on, this reproduces the
                ' payable column, as 70 + 30 = 100 in the example above.
                Me.E8_First = Me.E1_First + Me.E2_First + Me.E3_First + Me.E4_First + Me.E5_First + Me.E6_First + Me.E7_First
                Me.E8_Second = Me.E1_Second + Me.E2_Second + Me.E3_Second + Me.E4_Second + Me.E5_Second + Me.E6_Second + Me.E7_Second
                Me.E8_Third = Me.E1_Third + Me.E2_Third + Me.E3_Third + Me.E4_Third + Me.E5_Third + Me.E6_Third + Me.E7_Third
                Me.E8_Fourth = Me.E1_Fourth + Me.E2_Fourth + Me.E3_Fourth + Me.E4_Fourth + Me.E5_Fourth + Me.E6_Fourth + Me.E7_Fourth
                Me.E8_Fifth = Me.E1_Fifth + Me.E2_Fifth + Me.E3_Fifth + Me.E4_Fifth + Me.E5_Fifth + Me.E6_Fifth + Me.E7_Fifth
                Me.E8_Sixth = Me.E1_Sixth + Me.E2_Sixth + Me.E3_Sixth + Me.E4_Sixth + Me.E5_Sixth + Me.E6_Sixth + Me.E7_Sixth
                ' This must run after the row totals, because it adds the E1 to E7 Total values
                ' rather than the E8 cells.
                Me.E8_Total = Me.E1_Total + Me.E2_Total + Me.E3_Total + Me.E4_Total + Me.E5_Total + Me.E6_Total + Me.E7_Total
            Else

                ' Computes the same totals as the auto-fill branch, in the same order: rows across
                ' first, then E8 down, then E8_Total from the row totals.
                Me.E1_Total = Me.E1_First + Me.E1_Second + Me.E1_Third + Me.E1_Fourth + Me.E1_Fifth + Me.E1_Sixth
                Me.E2_Total = Me.E2_First + Me.E2_Second + Me.E2_Third + Me.E2_Fourth + Me.E2_Fifth + Me.E2_Sixth
                Me.E3_Total = Me.E3_First + Me.E3_Second + Me.E3_Third + Me.E3_Fourth + Me.E3_Fifth + Me.E3_Sixth
                Me.E4_Total = Me.E4_First + Me.E4_Second + Me.E4_Third + Me.E4_Fourth + Me.E4_Fifth + Me.E4_Sixth
                Me.E5_Total = Me.E5_First + Me.E5_Second + Me.E5_Third + Me.E5_Fourth + Me.E5_Fifth + Me.E5_Sixth
                Me.E6_Total = Me.E6_First + Me.E6_Second + Me.E6_Third + Me.E6_Fourth + Me.E6_Fifth + Me.E6_Sixth
                Me.E7_Total = Me.E7_First + Me.E7_Second + Me.E7_Third + Me.E7_Fourth + Me.E7_Fifth + Me.E7_Sixth

                Me.E8_First = Me.E1_First + Me.E2_First + Me.E3_First + Me.E4_First + Me.E5_First + Me.E6_First + Me.E7_First
                Me.E8_Second = Me.E1_Second + Me.E2_Second + Me.E3_Second + Me.E4_Second + Me.E5_Second + Me.E6_Second + Me.E7_Second
                Me.E8_Third = Me.E1_Third + Me.E2_Third + Me.E3_Third + Me.E4_Third + Me.E5_Third + Me.E6_Third + Me.E7_Third
                Me.E8_Fourth = Me.E1_Fourth + Me.E2_Fourth + Me.E3_Fourth + Me.E4_Fourth + Me.E5_Fourth + Me.E6_Fourth + Me.E7_Fourth
                Me.E8_Fifth = Me.E1_Fifth + Me.E2_Fifth + Me.E3_Fifth + Me.E4_Fifth + Me.E5_Fifth + Me.E6_Fifth + Me.E7_Fifth
                Me.E8_Sixth = Me.E1_Sixth + Me.E2_Sixth + Me.E3_Sixth + Me.E4_Sixth + Me.E5_Sixth + Me.E6_Sixth + Me.E7_Sixth
                Me.E8_Total = Me.E1_Total + Me.E2_Total + Me.E3_Total + Me.E4_Total + Me.E5_Total + Me.E6_Total + Me.E7_Total
            End If

        Catch ex As Exception
            ' Any exception from the calculation, or from event handlers raised during it, is
            ' shown in a message box and not passed on, so the setter that started the pass
            ' carries on. Cells assigned before the failure keep their new values.
            MsgBox(ex.Message)

        Finally
            ' The flag is cleared in Finally so that a failed pass does not leave it set, which
            ' would stop every later setter from recalculating.
            IsBusyInCalculating = False

        End Try

    End Sub

    ''' <summary>
    ''' Replacing the list raises no PropertyChanged. Changes to the items of the current list are
    ''' reported by the BindingList itself through its ListChanged event.
    ''' </summary>
    Public Property ErrorMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property
    ''' <summary>
    ''' Behaves like ErrorMessages, with warnings kept in a separate list.
    ''' </summary>
    Public Property WarningMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

End Class
