' Keeps a grid of Double amounts in step: rows F1 to F8, each with six columns plus a Total. Every
' setter follows one pattern: ignore an unchanged value, store it, set Changed, raise
' PropertyChanged, then call ReCalculate unless a recalculation is already running. ReCalculate
' fills each row's Total from its six columns and row F8 from rows F1 to F7. When auto-fill is on
' and a payable total row is set, it first derives each F1 column so that the column balances
' against that row. The shared IsBusyInCalculating flag means the setter calls made inside
' ReCalculate only update and notify, never recurse.
Imports System.ComponentModel
Partial Public Class clsPartF
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Backing fields for columns one to three of rows F1 to F8. ReCalculate reaches these cells
    ''' through the F1_First-style properties, not through the fields.
    ''' </summary>
    Private m_F1_First, m_F2_First, m_F3_First, m_F4_First, m_F5_First, m_F6_First, m_F7_First, m_F8_First As Double
    Private m_F1_Second, m_F2_Second, m_F3_Second, m_F4_Second, m_F5_Second, m_F6_Second, m_F7_Second, m_F8_Second As Double
    Private m_F1_Third, m_F2_Third, m_F3_Third, m_F4_Third, m_F5_Third, m_F6_Third, m_F7_Third, m_F8_Third As Double
    ''' <summary>
    ''' Lone backing field for F1_Fourth, the fourth-column cell that auto-fill writes. Rows F2 to
    ''' F8 of that column have their field declared next to their property below.
    ''' </summary>
    Private m_F1_Fourth As Double
    ''' <summary>
    ''' Auto-fill switch state. Only when AutoFillF1Row reads True in ReCalculate, and a payable row
    ''' exists, are the F1 cells derived instead of kept as entered.
    ''' </summary>
    Private m_AutoFillF1Row As Boolean
    ''' <summary>
    ''' Row of six column amounts that F1 is balanced against in auto-fill mode. When
    ''' SHECessPayableTotalRow is Nothing, ReCalculate falls back to plain totalling even if
    ''' auto-fill is on.
    ''' </summary>
    Private m_SHECessPayableTotalRow As clsReturnRow

    Private m_F2_Fourth As Double
    Public Property F2_Fourth As Double
        Get
            Return m_F2_Fourth
        End Get
        Set(ByVal value As Double)
            ' Assigning the current value raises no event, leaves Changed untouched and triggers
            ' no recalculation. This is what stops the nested sets inside ReCalculate from
            ' cascading endlessly. Because NaN <> NaN is True, assigning NaN always counts as a
            ' change.
            If m_F2_Fourth <> value Then
                m_F2_Fourth = value
                ' Every effective assignment marks the object dirty, including the ones
                ' ReCalculate makes to derived cells, so a recalculation that alters a total also
                ' sets Changed.
                m_Changed = True
                ' Raised before recalculation, so a handler sees the new input while the totals
                ' and row F8 still hold their old values. The name string must match the property
                ' name exactly or bound listeners will not pick up the change.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F2_Fourth"))
                ' Outside a calculation, editing an input cell immediately refreshes every derived
                ' cell. Inside one, the running ReCalculate is relied on to finish the job.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F3_Fourth As Double
    Public Property F3_Fourth As Double
        Get
            Return m_F3_Fourth
        End Get
        Set(ByVal value As Double)
            If m_F3_Fourth <> value Then
                m_F3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F3_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F4_Fourth As Double
    Public Property F4_Fourth As Double
        Get
            Return m_F4_Fourth
        End Get
        Set(ByVal value As Double)
            If m_F4_Fourth <> value Then
                m_F4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F4_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F5_Fourth As Double
    Public Property F5_Fourth As Double
        Get
            Return m_F5_Fourth
        End Get
        Set(ByVal value As Double)
            If m_F5_Fourth <> value Then
                m_F5_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F5_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F6_Fourth As Double
    Public Property F6_Fourth As Double
        Get
            Return m_F6_Fourth
        End Get
        Set(ByVal value As Double)
            If m_F6_Fourth <> value Then
                m_F6_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F6_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F7_Fourth As Double
    Public Property F7_Fourth As Double
        Get
            Return m_F7_Fourth
        End Get
        Set(ByVal value As Double)
            If m_F7_Fourth <> value Then
                m_F7_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F7_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F8_Fourth As Double
    Public Property F8_Fourth As Double
        Get
            Return m_F8_Fourth
        End Get
        Set(ByVal value As Double)
            ' F8 cells are outputs. Assigning one outside a calculation triggers ReCalculate,
            ' which overwrites it with the fourth-column sum of rows F1 to F7. For example,
            ' entering 50 where those rows add to 40 leaves 40.
            If m_F8_Fourth <> value Then
                m_F8_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F8_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Private m_F1_Fifth As Double
    Public Property F1_Fifth As Double
        Get
            Return m_F1_Fifth
        End Get
        Set(ByVal value As Double)
            ' In auto-fill mode F1 cells are derived as well. An assigned value is replaced, on
            ' the recalculation it triggers, by the payable row's fifth column minus rows F2 to
            ' F7. Without auto-fill it is an ordinary input.
            If m_F1_Fifth <> value Then
                m_F1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F1_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F2_Fifth As Double
    Public Property F2_Fifth As Double
        Get
            Return m_F2_Fifth
        End Get
        Set(ByVal value As Double)
            If m_F2_Fifth <> value Then
                m_F2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F2_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F3_Fifth As Double
    Public Property F3_Fifth As Double
        Get
            Return m_F3_Fifth
        End Get
        Set(ByVal value As Double)
            If m_F3_Fifth <> value Then
                m_F3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F3_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F4_Fifth As Double
    Public Property F4_Fifth As Double
        Get
            Return m_F4_Fifth
        End Get
        Set(ByVal value As Double)
            If m_F4_Fifth <> value Then
                m_F4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F4_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F5_Fifth As Double
    Public Property F5_Fifth As Double
        Get
            Return m_F5_Fifth
        End Get
        Set(ByVal value As Double)
            If m_F5_Fifth <> value Then
                m_F5_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F5_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F6_Fifth As Double
    Public Property F6_Fifth As Double
        Get
            Return m_F6_Fifth
        End Get
        Set(ByVal value As Double)
            If m_F6_Fifth <> value Then
                m_F6_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F6_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F7_Fifth As Double
    Public Property F7_Fifth As Double
        Get
            Return m_F7_Fifth
        End Get
        Set(ByVal value As Double)
            If m_F7_Fifth <> value Then
                m_F7_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F7_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F8_Fifth As Double
    Public Property F8_Fifth As Double
        Get
            Return m_F8_Fifth
        End Get
        Set(ByVal value As Double)
            If m_F8_Fifth <> value Then
                m_F8_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F8_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Private m_F1_Sixth As Double
    Public Property F1_Sixth As Double
        Get
            Return m_F1_Sixth
        End Get
        Set(ByVal value As Double)
            If m_F1_Sixth <> value Then
                m_F1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F1_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F2_Sixth As Double
    Public Property F2_Sixth As Double
        Get
            Return m_F2_Sixth
        End Get
        Set(ByVal value As Double)
            ' Sixth-column inputs feed F2_Total, F8_Sixth and, in auto-fill mode, F1_Sixth. One
            ' edit here therefore causes several nested sets, each raising its own
            ' PropertyChanged.
            If m_F2_Sixth <> value Then
                m_F2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F2_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F3_Sixth As Double
    Public Property F3_Sixth As Double
        Get
            Return m_F3_Sixth
        End Get
        Set(ByVal value As Double)
            If m_F3_Sixth <> value Then
                m_F3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F3_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F4_Sixth As Double
    Public Property F4_Sixth As Double
        Get
            Return m_F4_Sixth
        End Get
        Set(ByVal value As Double)
            If m_F4_Sixth <> value Then
                m_F4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F4_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F5_Sixth As Double
    Public Property F5_Sixth As Double
        Get
            Return m_F5_Sixth
        End Get
        Set(ByVal value As Double)
            If m_F5_Sixth <> value Then
                m_F5_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F5_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F6_Sixth As Double
    Public Property F6_Sixth As Double
        Get
            Return m_F6_Sixth
        End Get
        Set(ByVal value As Double)
            If m_F6_Sixth <> value Then
                m_F6_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F6_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F7_Sixth As Double
    Public Property F7_Sixth As Double
        Get
            Return m_F7_Sixth
        End Get
        Set(ByVal value As Double)
            If m_F7_Sixth <> value Then
                m_F7_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F7_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F8_Sixth As Double
    Public Property F8_Sixth As Double
        Get
            Return m_F8_Sixth
        End Get
        Set(ByVal value As Double)
            If m_F8_Sixth <> value Then
                m_F8_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F8_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property


    Private m_F1_Total As Double
    Public Property F1_Total As Double
        Get
            Return m_F1_Total
        End Get
        Set(ByVal value As Double)
            ' Totals are derived. Set from outside a calculation, the value is replaced at once by
            ' ReCalculate with the sum of F1's six columns. For example, assigning 500 when the
            ' columns sum to 420 ends at 420, after two rounds of notification.
            If m_F1_Total <> value Then
                m_F1_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F1_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
                ' When set from outside, this fires after ReCalculate returns, and it fires twice
                ' if the nested set changed the value. When ReCalculate itself sets F1_Total, it
                ' fires mid-calculation, before rows F2 to F7 have their totals refreshed and
                ' before row F8 is recomputed. A handler that changes cells at that point gets no
                ' recalculation, because the busy flag is still set.
                RaiseEvent CashPaymentRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    Private m_F2_Total As Double
    Public Property F2_Total As Double
        Get
            Return m_F2_Total
        End Get
        Set(ByVal value As Double)
            If m_F2_Total <> value Then
                m_F2_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F2_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
                ' Same timing as the F1_Total event. During ReCalculate it fires after the F1 and
                ' F2 totals are updated but before F3 to F8 are.
                RaiseEvent SHECessCenvatCreditChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    Private m_F3_Total As Double
    Public Property F3_Total As Double
        Get
            Return m_F3_Total
        End Get
        Set(ByVal value As Double)
            If m_F3_Total <> value Then
                m_F3_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F3_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F4_Total As Double
    Public Property F4_Total As Double
        Get
            Return m_F4_Total
        End Get
        Set(ByVal value As Double)
            If m_F4_Total <> value Then
                m_F4_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F4_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F5_Total As Double
    Public Property F5_Total As Double
        Get
            Return m_F5_Total
        End Get
        Set(ByVal value As Double)
            If m_F5_Total <> value Then
                m_F5_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F5_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F6_Total As Double
    Public Property F6_Total As Double
        Get
            Return m_F6_Total
        End Get
        Set(ByVal value As Double)
            If m_F6_Total <> value Then
                m_F6_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F6_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F7_Total As Double
    Public Property F7_Total As Double
        Get
            Return m_F7_Total
        End Get
        Set(ByVal value As Double)
            If m_F7_Total <> value Then
                m_F7_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F7_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_F8_Total As Double
    Public Property F8_Total As Double
        Get
            Return m_F8_Total
        End Get
        Set(ByVal value As Double)
            If m_F8_Total <> value Then
                m_F8_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("F8_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Re-entrancy guard shared by every setter and by ReCalculate. It is True only while a
    ''' ReCalculate call is running and is reset in that call's Finally block even when the call
    ''' fails.
    ''' </summary>
    Private IsBusyInCalculating As Boolean
    Private m_Changed As Boolean
    ''' <summary>
    ''' Dirty flag, set True by every effective cell assignment. Its setter is the only way shown to
    ''' clear it, and it raises no PropertyChanged.
    ''' </summary>
    Public Property Changed As Boolean
        Get
            Return m_Changed
        End Get
        Set(ByVal value As Boolean)
            m_Changed = value
        End Set
    End Property

    Public Sub ReCalculate()
        ' A call made while another is running, for example from an event handler, returns without
        ' recalculating and leaves the outer pass to finish.
        If IsBusyInCalculating Then Exit Sub
        IsBusyInCalculating = True
        Try

            ' In the auto-fill branch, F1 is derived so that each column of rows F1 to F7 adds up
            ' to the matching column of the payable row. For example, FirstColumn 1000 with
            ' F2_First 200 and F5_First 100 gives F1_First 700, and F8_First later comes back to
            ' 1000.
            If AutoFillF1Row AndAlso SHECessPayableTotalRow IsNot Nothing Then
                ' Copy is evaluated once, and all six column values below are read from that
                ' single result.
                With SHECessPayableTotalRow.Copy
                    ' F8 is left out of the subtraction because it is the column total being
                    ' balanced. F1 goes negative when rows F2 to F7 exceed the payable amount.
                    Me.F1_First = .FirstColumn - (Me.F2_First + Me.F3_First + Me.F4_First + Me.F5_First + Me.F6_First + Me.F7_First)
                    Me.F1_Second = .SecondColumn - (Me.F2_Second + Me.F3_Second + Me.F4_Second + Me.F5_Second + Me.F6_Second + Me.F7_Second)
                    Me.F1_Third = .ThirdColumn - (Me.F2_Third + Me.F3_Third + Me.F4_Third + Me.F5_Third + Me.F6_Third + Me.F7_Third)
                    Me.F1_Fourth = .FourthColumn - (Me.F2_Fourth + Me.F3_Fourth + Me.F4_Fourth + Me.F5_Fourth + Me.F6_Fourth + Me.F7_Fourth)
                    Me.F1_Fifth = .FifthColumn - (Me.F2_Fifth + Me.F3_Fifth + Me.F4_Fifth + Me.F5_Fifth + Me.F6_Fifth + Me.F7_Fifth)
                    Me.F1_Sixth = .SixthColumn - (Me.F2_Sixth + Me.F3_Sixth + Me.F4_Sixth + Me.F5_Sixth + Me.F6_Sixth + Me.F7_Sixth)

                    ' Row totals come after the F1 cells are filled, so F1_Total includes the
                    ' freshly derived values. Each assignment only notifies, because the busy flag
                    ' suppresses nested recalculation.
                    Me.F1_Total = Me.F1_First + Me.F1_Second + Me.F1_Third + Me.F1_Fourth + Me.F1_Fifth + Me.F1_Sixth
                    Me.F2_Total = Me.F2_First + Me.F2_Second + Me.F2_Third + Me.F2_Fourth + Me.F2_Fifth + Me.F2_Sixth
                    Me.F3_Total = Me.F3_First + Me.F3_Second + Me.F3_Third + Me.F3_Fourth + Me.F3_Fifth + Me.F3_Sixth
                    Me.F4_Total = Me.F4_First + Me.F4_Second + Me.F4_Third + Me.F4_Fourth + Me.F4_Fifth + Me.F4_Sixth
                    Me.F5_Total = Me.F5_First + Me.F5_Second + Me.F5_Third + Me.F5_Fourth + Me.F5_Fifth + Me.F5_Sixth
                    Me.F6_Total = Me.F6_First + Me.F6_Second + Me.F6_Third + Me.F6_Fourth + Me.F6_Fifth + Me.F6_Sixth
                    Me.F7_Total = Me.F7_First + Me.F7_Second + Me.F7_Third + Me.F7_Fourth + Me.F7_Fifth + Me.F7_Sixth
                    ' Row F8 sums rows F1 to F7 per column and does not depend on the totals
                    ' above. F8_Total must still come last, because it adds the row totals just
                    ' refreshed; moving it earlier would sum stale totals.
                    Me.F8_First = Me.F1_First + Me.F2_First + Me.F3_First + Me.F4_First + Me.F5_First + Me.F6_First + Me.F7_First
                    Me.F8_Second = Me.F1_Second + Me.F2_Second + Me.F3_Second + Me.F4_Second + Me.F5_Second + Me.F6_Second + Me.F7_Second
                    Me.F8_Third = Me.F1_Third + Me.F2_Third + Me.F3_Third + Me.F4_Third + Me.F5_Third + Me.F6_Third + Me.F7_Third
                    Me.F8_Fourth = Me.F1_Fourth + Me.F2_Fourth + Me.F3_Fourth + Me.F4_Fourth + Me.F5_Fourth + Me.F6_Fourth + Me.F7_Fourth
                    Me.F8_Fifth = Me.F1_Fifth + Me.F2_Fifth + Me.F3_Fifth + Me.F4_Fifth + Me.F5_Fifth + Me.F6_Fifth + Me.F7_Fifth
                    Me.F8_Sixth = Me.F1_Sixth + Me.F2_Sixth + Me.F3_Sixth + Me.F4_Sixth + Me.F5_Sixth + Me.F6_Sixth + Me.F7_Sixth
                    Me.F8_Total = Me.F1_Total + Me.F2_Total + Me.F3_Total + Me.F4_Total + Me.F5_Total + Me.F6_Total + Me.F7_Total
                End With
            Else

                ' Without auto-fill the F1 cells are kept as entered, and only the totals and row
                ' F8 are refreshed, in the same order as the auto-fill branch.
                Me.F1_Total = Me.F1_First + Me.F1_Second + Me.F1_Third + Me.F1_Fourth + Me.F1_Fifth + Me.F1_Sixth
                Me.F2_Total = Me.F2_First + Me.F2_Second + Me.F2_Third + Me.F2_Fourth + Me.F2_Fifth + Me.F2_Sixth
                Me.F3_Total = Me.F3_First + Me.F3_Second + Me.F3_Third + Me.F3_Fourth + Me.F3_Fifth + Me.F3_Sixth
                Me.F4_Total = Me.F4_First + Me.F4_Second + Me.F4_Third + Me.F4_Fourth + Me.F4_Fifth + Me.F4_Sixth
                Me.F5_Total = Me.F5_First + Me.F5_Second + Me.F5_Third + Me.F5_Fourth + Me.F5_Fifth + Me.F5_Sixth
                Me.F6_Total = Me.F6_First + Me.F6_Second + Me.F6_Third + Me.F6_Fourth + Me.F6_Fifth + Me.F6_Sixth
                Me.F7_Total = Me.F7_First + Me.F7_Second + Me.F7_Third + Me.F7_Fourth + Me.F7_Fifth + Me.F7_Sixth
                Me.F8_First = Me.F1_First + Me.F2_First + Me.F3_First + Me.F4_First + Me.F5_First + Me.F6_First + Me.F7_First
                Me.F8_Second = Me.F1_Second + Me.F2_Second + Me.F3_Second + Me.F4_Second + Me.F5_Second + Me.F6_Second + Me.F7_Second
                Me.F8_Third = Me.F1_Third + Me.F2_Third + Me.F3_Third + Me.F4_Third + Me.F5_Third + Me.F6_Third + Me.F7_Third
                Me.F8_Fourth = Me.F1_Fourth + Me.F2_Fourth + Me.F3_Fourth + Me.F4_Fourth + Me.F5_Fourth + Me.F6_Fourth + Me.F7_Fourth
                Me.F8_Fifth = Me.F1_Fifth + Me.F2_Fifth + Me.F3_Fifth + Me.F4_Fifth + Me.F5_Fifth + Me.F6_Fifth + Me.F7_Fifth
                Me.F8_Sixth = Me.F1_Sixth + Me.F2_Sixth + Me.F3_Sixth + Me.F4_Sixth + Me.F5_Sixth + Me.F6_Sixth + Me.F7_Sixth
                ' F8_Total also equals the sum of F8's six columns, up to Double rounding, since
                ' both add the same 42 cells. An overflowing sum becomes Infinity rather than
                ' throwing.
                Me.F8_Total = Me.F1_Total + Me.F2_Total + Me.F3_Total + Me.F4_Total + Me.F5_Total + Me.F6_Total + Me.F7_Total
            End If
        Catch ex As Exception
            ' Any exception, for instance from Copy or from a PropertyChanged handler, is shown to
            ' the user and swallowed. Cells assigned before it keep their new values, and the rest
            ' stay as they were.
            MsgBox(ex.Message)
        Finally
            ' Cleared in every case so that the next edit can recalculate, even after a failure.
            IsBusyInCalculating = False
        End Try
    End Sub

#Region "Validations"

    ''' <summary>
    ''' Not initialised at its declaration, so ErrorMessages returns Nothing until a list is
    ''' assigned. Because it is a BindingList, a bound view sees items added to it without the
    ''' property being set again.
    ''' </summary>
    Private m_ErrorMessages As BindingList(Of clsValidateInfo)
    Public Property ErrorMessages As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            ' Replacing the list raises no PropertyChanged, so binding listeners are not told that
            ' the list instance changed.
            m_ErrorMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Same shape as ErrorMessages: Nothing until assigned, and replacing it raises no
    ''' notification.
    ''' </summary>
    Private m_WarningMessages As BindingList(Of clsValidateInfo)
    Public Property WarningMessages As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    ''' <summary>
    ''' The notification event raised by every cell setter. Handlers run synchronously inside the
    ''' setter, including during ReCalculate, so they can see the grid part-way through an update.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#End Region

End Class
