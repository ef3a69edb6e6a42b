Partial Public Class clsPartB2
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Every amount in this class follows the same setter sequence: compare, store, mark changed,
    ''' notify, then recalculate unless a calculation is already running. The order matters for
    ''' handlers: by the time PropertyChanged fires, the new amount and the changed flag are already
    ''' in place. Recalculation comes last, after bound screens have been told about the direct
    ''' change.
    ''' </summary>
    Public Property B2_12_Fifth() As Double
        Get
            ' Reads return the stored field with no rounding and no side effect. Reading an amount
            ' therefore never marks the data changed, never raises PropertyChanged and never
            ' starts ReCalculate. Every getter in this class has this shape.
            Return m_B2_12_Fifth
        End Get
        Set(ByVal value As Double)
            ' Unchanged values are skipped, so the changed flag, the event and the recalculation
            ' do not repeat on re-assignment. The comparison is an exact Double test, so 0.1 + 0.2
            ' and 0.3 count as different. NaN never equals itself, so assigning NaN marks the data
            ' changed and notifies every time.
            If (m_B2_12_Fifth <> value) Then
                ' The field is stored before the event is raised, so a handler that reads the
                ' property back gets the new amount.
                m_B2_12_Fifth = value
                ' The flag is set before any handler or recalculation runs, so code reacting to
                ' this change already sees the data as changed. Nothing in these setters clears
                ' it.
                m_Changed = True
                ' The string must match the property name exactly. Windows Forms binding looks the
                ' property up by this name, so after a rename with the old string, bound controls
                ' keep showing the old amount.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_12_Fifth"))
                ' While a calculation is running, assignments still store, mark and notify, but
                ' they start no new calculation. This keeps values written during ReCalculate from
                ' calling it again.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' This property has no logic beyond the shared setter sequence. To add a row like it, change
    ''' the field name in the getter, in the comparison and in the store, and change the string
    ''' passed to the event.
    ''' </summary>
    Public Property B2_13_Fifth() As Double
        Get
            Return m_B2_13_Fifth
        End Get
        Set(ByVal value As Double)
            ' Worked trace with the field at 5. Assigning 5 fails this test and nothing else
            ' happens. Assigning 7 stores 7, sets m_Changed, announces "B2_13_Fifth" and, when
            ' IsBusyInCalculating is False, calls ReCalculate once.
            If (m_B2_13_Fifth <> value) Then
                m_B2_13_Fifth = value
                m_Changed = True
                ' RaiseEvent in Visual Basic does nothing when no handler is attached. The setter
                ' needs no null check and behaves the same whether or not a screen is bound.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_13_Fifth"))
                ' Handlers run synchronously inside RaiseEvent. If a handler throws, the exception
                ' leaves the setter at the line above: the new amount and the changed flag stay
                ' set, but ReCalculate is not called for this change.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_14_Fifth() As Double
        Get
            Return m_B2_14_Fifth
        End Get
        Set(ByVal value As Double)
            ' Zero and negative zero compare equal here, so assigning -0.0 over a stored 0 is
            ' skipped. By contrast, 3 and -3 differ and go through, because the setter places no
            ' sign or range limit on an amount.
            If (m_B2_14_Fifth <> value) Then
                ' The amount is kept with full Double precision, so 10.005 is stored as given. No
                ' rounding happens on the way in, in this setter or any other here.
                m_B2_14_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_14_Fifth"))
                ' A PropertyChanged handler may assign another amount of this class. That setter
                ' then runs to completion before this line, including its own ReCalculate when
                ' IsBusyInCalculating is False. This setter's ReCalculate then runs afterwards as
                ' a second calculation.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_15_Fifth() As Double
        Get
            Return m_B2_15_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_B2_15_Fifth <> value) Then
                m_B2_15_Fifth = value
                ' Every setter here writes this one flag. It records that some amount changed, not
                ' which one. The name passed to PropertyChanged is the only per-amount signal
                ' these setters give.
                m_Changed = True
                ' Only listeners for "B2_15_Fifth" treat this as their change. Any amount derived
                ' from this one changes on screen only when its own setter runs and raises its own
                ' name.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_15_Fifth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_16_Fifth() As Double
        Get
            Return m_B2_16_Fifth
        End Get
        Set(ByVal value As Double)
            ' Trace during a calculation, with IsBusyInCalculating True and the field at 10.
            ' Assigning 12 stores 12, sets the flag and raises the event, but calls nothing
            ' further. Code already running sees 12 only if it reads the field after this store.
            If (m_B2_16_Fifth <> value) Then
                m_B2_16_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_16_Fifth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_17_Fifth() As Double
        Get
            Return m_B2_17_Fifth
        End Get
        Set(ByVal value As Double)
            ' Unlike NaN, infinity equals itself. Assigning Double.PositiveInfinity a second time
            ' fails this test and is skipped like any repeated amount.
            If (m_B2_17_Fifth <> value) Then
                m_B2_17_Fifth = value
                m_Changed = True
                ' The sender is Me. A handler attached to several instances of this class can tell
                ' them apart by the sender argument, while the args carry only the property name.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_17_Fifth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_18_Fifth() As Double
        Get
            Return m_B2_18_Fifth
        End Get
        Set(ByVal value As Double)
            If (m_B2_18_Fifth <> value) Then
                m_B2_18_Fifth = value
                m_Changed = True
                ' A handler of this event may assign this same property again. For example, the
                ' outer call sets 4 and a handler sets 6: the inner call stores 6, notifies and
                ' finishes first. The outer call then resumes and calls ReCalculate with the field
                ' already holding 6.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_18_Fifth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_19_Fifth() As Double
        Get
            Return m_B2_19_Fifth
        End Get
        Set(ByVal value As Double)
            ' Setting the same amount again fails this test and causes no event and no
            ' recalculation. This covers a bound control writing back the value it was just shown.
            If (m_B2_19_Fifth <> value) Then
                m_B2_19_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_19_Fifth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_20_Fifth() As Double
        Get
            Return m_B2_20_Fifth
        End Get
        Set(ByVal value As Double)
            ' The test compares against the stored field, not against any earlier value. A
            ' sequence of 5, 7, 5 therefore makes two changes and two recalculations, even though
            ' the amount ends where it began.
            If (m_B2_20_Fifth <> value) Then
                m_B2_20_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_20_Fifth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_21_Fifth() As Double
        Get
            Return m_B2_21_Fifth
        End Get
        Set(ByVal value As Double)
            ' Whole amounts above 2^53 can round to the same Double before they reach this test.
            ' Two such inputs that differ by 1 may then compare equal, and the second is skipped.
            If (m_B2_21_Fifth <> value) Then
                m_B2_21_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_21_Fifth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' The sixth-column amounts use the same sequence as the fifth column, with no warning or
    ''' autofill on any row.
    ''' </summary>
    Public Property B2_1_Sixth() As Double
        Get
            Return m_B2_1_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_B2_1_Sixth <> value) Then
                ' Changing a sixth-column amount writes only this field. The matching fifth-column
                ' amount and total of the row are not touched by this setter.
                m_B2_1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_1_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_2_Sixth() As Double
        Get
            Return m_B2_2_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_B2_2_Sixth <> value) Then
                m_B2_2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_2_Sixth"))
                ' ReCalculate takes no arguments, so it cannot learn which amount triggered it. It
                ' works from the fields as they stand after this store.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_3_Sixth() As Double
        Get
            Return m_B2_3_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_B2_3_Sixth <> value) Then
                m_B2_3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_3_Sixth"))
                ' If ReCalculate throws, the exception reaches the caller of this setter only
                ' after the amount is stored, flagged and announced. Bound screens then show the
                ' new amount even though the calculation did not finish.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_4_Sixth() As Double
        Get
            Return m_B2_4_Sixth
        End Get
        Set(ByVal value As Double)
            ' Entering 1, then 12, then 120 in turn makes three separate changes. Each one raises
            ' its own event and, when not busy, runs its own full ReCalculate.
            If (m_B2_4_Sixth <> value) Then
                m_B2_4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_4_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_5_Sixth() As Double
        Get
            Return m_B2_5_Sixth
        End Get
        Set(ByVal value As Double)
            ' Comparing before storing keeps an exchange between a bound control and this property
            ' finite. When the control writes back the amount it just received, the test fails and
            ' no further event follows.
            If (m_B2_5_Sixth <> value) Then
                m_B2_5_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_5_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_6_Sixth() As Double
        Get
            Return m_B2_6_Sixth
        End Get
        Set(ByVal value As Double)
            ' The flag stays True even when a change is reversed. Setting 8 and then returning to
            ' the original 5 still leaves m_Changed True.
            If (m_B2_6_Sixth <> value) Then
                m_B2_6_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_6_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_7_Sixth() As Double
        Get
            Return m_B2_7_Sixth
        End Get
        Set(ByVal value As Double)
            ' No Double is rejected here and no error is raised for negative or very large
            ' amounts. Every distinct value is stored and announced.
            If (m_B2_7_Sixth <> value) Then
                m_B2_7_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_7_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_8_Sixth() As Double
        Get
            Return m_B2_8_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_B2_8_Sixth <> value) Then
                m_B2_8_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_8_Sixth"))
                ' IsBusyInCalculating is read only after the PropertyChanged handlers have
                ' returned. A handler that changes it therefore decides whether this setter
                ' recalculates.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_9_Sixth() As Double
        Get
            Return m_B2_9_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_B2_9_Sixth <> value) Then
                m_B2_9_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_9_Sixth"))
                ' When not busy, this is the only step of the setter that can start a calculation.
                ' Removing the guard would let assignments made during a calculation start a
                ' nested ReCalculate.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_10_Sixth() As Double
        Get
            Return m_B2_10_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_B2_10_Sixth <> value) Then
                m_B2_10_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_10_Sixth"))
                ' The new event args object is created on each change. A handler that keeps the
                ' args does not see them reused by a later change.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_11_Sixth() As Double
        Get
            Return m_B2_11_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_B2_11_Sixth <> value) Then
                m_B2_11_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_11_Sixth"))
                ' With IsBusyInCalculating False, a change here always ends with a ReCalculate
                ' call. Callers that set several amounts in a row get one full calculation per
                ' distinct assignment.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_12_Sixth() As Double
        Get
            Return m_B2_12_Sixth
        End Get
        Set(ByVal value As Double)
            ' "B2_12_Sixth" and "B2_12_Fifth" belong to the same row but refresh different
            ' bindings. Reusing one string for both would leave one of the two controls stale.
            If (m_B2_12_Sixth <> value) Then
                m_B2_12_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_12_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_13_Sixth() As Double
        Get
            Return m_B2_13_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_B2_13_Sixth <> value) Then
                m_B2_13_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_13_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_14_Sixth() As Double
        Get
            Return m_B2_14_Sixth
        End Get
        Set(ByVal value As Double)
            ' Handlers see this amount already stored but not yet recalculated with. Any derived
            ' value they read at that moment may still reflect the previous amount when
            ' ReCalculate runs afterwards.
            If (m_B2_14_Sixth <> value) Then
                m_B2_14_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_14_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_15_Sixth() As Double
        Get
            Return m_B2_15_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_B2_15_Sixth <> value) Then
                m_B2_15_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_15_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_16_Sixth() As Double
        Get
            Return m_B2_16_Sixth
        End Get
        Set(ByVal value As Double)
            ' Trace with IsBusyInCalculating False: a change from 0 to 45 gives one
            ' PropertyChanged for "B2_16_Sixth" and then one ReCalculate. An equal assignment of
            ' 45 afterwards gives neither.
            If (m_B2_16_Sixth <> value) Then
                m_B2_16_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_16_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_17_Sixth() As Double
        Get
            Return m_B2_17_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_B2_17_Sixth <> value) Then
                m_B2_17_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_17_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_18_Sixth() As Double
        Get
            Return m_B2_18_Sixth
        End Get
        Set(ByVal value As Double)
            ' The order of steps holds under re-entry too. An assignment made here from inside
            ' ReCalculate still stores, flags and notifies, just without the trailing call.
            If (m_B2_18_Sixth <> value) Then
                m_B2_18_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_18_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_19_Sixth() As Double
        Get
            Return m_B2_19_Sixth
        End Get
        Set(ByVal value As Double)
            If (m_B2_19_Sixth <> value) Then
                m_B2_19_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_19_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_20_Sixth() As Double
        Get
            Return m_B2_20_Sixth
        End Get
        Set(ByVal value As Double)
            ' Only a real change of value reaches this block. Reassigning the current amount
            ' leaves m_Changed as it was, whether True or False.
            If (m_B2_20_Sixth <> value) Then
                m_B2_20_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_20_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_21_Sixth() As Double
        Get
            Return m_B2_21_Sixth
        End Get
        Set(ByVal value As Double)
            ' An exact comparison is used throughout. A value that differs from the stored one
            ' only in its last binary digit still counts as a change and is announced.
            If (m_B2_21_Sixth <> value) Then
                m_B2_21_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_21_Sixth"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Totals are stored exactly as given. This setter does not check a total against its fifth-
    ''' and sixth-column amounts; any such relation comes only from ReCalculate.
    ''' </summary>
    Public Property B2_1_Total() As Double
        Get
            Return m_B2_1_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_1_Total <> value) Then
                ' A total given here is stored exactly, for example 500 while its row amounts are
                ' 200 and 250. It is then announced and recalculated like any other input.
                m_B2_1_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_1_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_2_Total() As Double
        Get
            Return m_B2_2_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_2_Total <> value) Then
                m_B2_2_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_2_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_3_Total() As Double
        Get
            Return m_B2_3_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_3_Total <> value) Then
                m_B2_3_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_3_Total"))
                ' Assigning a total runs the same guarded ReCalculate as a column amount. Directly
                ' entered totals and derived amounts share one recalculation path.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_4_Total() As Double
        Get
            Return m_B2_4_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_4_Total <> value) Then
                m_B2_4_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_4_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_5_Total() As Double
        Get
            Return m_B2_5_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_5_Total <> value) Then
                m_B2_5_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_5_Total"))
                ' If a PropertyChanged handler throws, this total stays stored and flagged but
                ' ReCalculate is skipped for this change.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_6_Total() As Double
        Get
            Return m_B2_6_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_6_Total <> value) Then
                m_B2_6_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_6_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_7_Total() As Double
        Get
            Return m_B2_7_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_7_Total <> value) Then
                m_B2_7_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_7_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Each distinct nonzero assignment raises the warning again. Setting 100 and then 250 gives
    ''' two warnings, but setting 100 twice gives one, because the second assignment fails the
    ''' comparison below. B2_13_Total and B2_17_Total follow the same rule.
    ''' </summary>
    Public Property B2_8_Total() As Double
        Get
            Return m_B2_8_Total
        End Get
        Set(ByVal value As Double)
            ' With the field at 0, assigning 100 first raises PropertyChanged, then runs
            ' ReCalculate when not busy. The warning follows only if IsReceiver is False; with
            ' IsReceiver True the same assignment does everything but the warning.
            If (m_B2_8_Total <> value) Then
                m_B2_8_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_8_Total"))
                ' If ReCalculate throws here, the exception leaves the setter before the warning
                ' check. A nonzero total assigned while IsReceiver is False then raises no
                ' warning.
                If (Not IsBusyInCalculating) Then ReCalculate()
                ' The warning goes out only when IsReceiver is False and the new amount is
                ' nonzero, so clearing the amount to zero never warns. It tests the value passed
                ' in, not the field after ReCalculate has run. It fires even while a calculation
                ' is running, because the IsBusyInCalculating guard covers only the ReCalculate
                ' call.
                If (Not IsReceiver AndAlso value <> 0) Then
                    ' The warning carries a plain EventArgs with no data, and three totals raise
                    ' this same event. A handler can learn the sender but not which total
                    ' triggered it.
                    RaiseEvent NotSelectedAsProvideOrReceiver(Me, New EventArgs)
                End If
            End If
        End Set
    End Property
    Public Property B2_9_Total() As Double
        Get
            Return m_B2_9_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_9_Total <> value) Then
                m_B2_9_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_9_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_10_Total() As Double
        Get
            Return m_B2_10_Total
        End Get
        Set(ByVal value As Double)
            ' This total has no warning check. Only the shared sequence runs, so IsReceiver plays
            ' no part in its assignment.
            If (m_B2_10_Total <> value) Then
                m_B2_10_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_10_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_11_Total() As Double
        Get
            Return m_B2_11_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_11_Total <> value) Then
                m_B2_11_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_11_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_12_Total() As Double
        Get
            Return m_B2_12_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_12_Total <> value) Then
                m_B2_12_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_12_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_13_Total() As Double
        Get
            Return m_B2_13_Total
        End Get
        Set(ByVal value As Double)
            ' A negative total such as -40 counts as nonzero in the warning test below. It warns
            ' just like 40 when IsReceiver is False.
            If (m_B2_13_Total <> value) Then
                m_B2_13_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_13_Total"))
                ' IsReceiver is read after ReCalculate returns. Its value at that moment, not at
                ' the start of the setter, decides whether the warning goes out.
                If (Not IsBusyInCalculating) Then ReCalculate()
                ' Same rule as B2_8_Total: only a nonzero amount with IsReceiver False warns, and
                ' the check does not depend on IsBusyInCalculating.
                If (Not IsReceiver AndAlso value <> 0) Then
                    ' A handler of this warning that assigns B2_13_Total re-enters this setter. A
                    ' new nonzero amount while IsReceiver is still False raises the warning again
                    ' from inside the first one.
                    RaiseEvent NotSelectedAsProvideOrReceiver(Me, New EventArgs)
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is the only total whose change also calls AutofillAdvalorem. An assignment of the same
    ''' amount skips the call, like everything else inside the comparison.
    ''' </summary>
    Public Property B2_14_Total() As Double
        Get
            Return m_B2_14_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_14_Total <> value) Then
                ' With IsBusyInCalculating False, a change from 0 to 80 gives PropertyChanged,
                ' then ReCalculate, then AutofillAdvalorem, in that order. With it True, the same
                ' change gives PropertyChanged and AutofillAdvalorem only.
                m_B2_14_Total = value
                m_Changed = True
                ' PropertyChanged handlers run before both ReCalculate and AutofillAdvalorem. They
                ' see the new total next to amounts that have not yet been recalculated or
                ' autofilled.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_14_Total"))
                ' If ReCalculate throws, AutofillAdvalorem is skipped for this change, though the
                ' new total is already stored and announced. AutofillAdvalorem takes no arguments,
                ' so it works from the instance's state rather than from value.
                If (Not IsBusyInCalculating) Then ReCalculate()
                ' AutofillAdvalorem runs after ReCalculate and outside the IsBusyInCalculating
                ' guard. It therefore runs on every real change of this total, including a change
                ' made during a calculation and a change back to zero. Moving it above ReCalculate
                ' would make it work from values that have not been recalculated yet.
                AutofillAdvalorem()
            End If
        End Set
    End Property
    Public Property B2_15_Total() As Double
        Get
            Return m_B2_15_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_15_Total <> value) Then
                m_B2_15_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_15_Total"))
                ' This total follows only the shared sequence. Unlike B2_14_Total, no further call
                ' follows the ReCalculate step.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_16_Total() As Double
        Get
            Return m_B2_16_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_16_Total <> value) Then
                m_B2_16_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_16_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_17_Total() As Double
        Get
            Return m_B2_17_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_17_Total <> value) Then
                m_B2_17_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_17_Total"))
                ' The warning check comes after ReCalculate here, as in B2_8_Total and
                ' B2_13_Total. Warning handlers see the same order of events whichever of the
                ' three totals changed.
                If (Not IsBusyInCalculating) Then ReCalculate()
                ' Same rule as B2_8_Total: only a nonzero amount with IsReceiver False warns, and
                ' the check does not depend on IsBusyInCalculating.
                If (Not IsReceiver AndAlso value <> 0) Then
                    ' Raising the warning does not undo the assignment. The total keeps the new
                    ' amount and m_Changed stays True whatever the handler does, unless the
                    ' handler assigns the total again.
                    RaiseEvent NotSelectedAsProvideOrReceiver(Me, New EventArgs)
                End If
            End If
        End Set
    End Property
    Public Property B2_18_Total() As Double
        Get
            Return m_B2_18_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_18_Total <> value) Then
                ' The changed flag is set for totals exactly as for column amounts. A total
                ' changed only by direct entry still marks the data changed.
                m_B2_18_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_18_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_19_Total() As Double
        Get
            Return m_B2_19_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_19_Total <> value) Then
                m_B2_19_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_19_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_20_Total() As Double
        Get
            Return m_B2_20_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_20_Total <> value) Then
                ' A total that a calculation sets to a value differing only in its last binary
                ' digit still counts as a change. The event for "B2_20_Total" is then raised
                ' again.
                m_B2_20_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_20_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B2_21_Total() As Double
        Get
            Return m_B2_21_Total
        End Get
        Set(ByVal value As Double)
            If (m_B2_21_Total <> value) Then
                ' Like rows 18 to 20, this total runs only the shared sequence, with nothing after
                ' the guarded ReCalculate.
                m_B2_21_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_21_Total"))
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' This amount follows the same sequence as the column amounts. Its change triggers no warning
    ''' and no autofill.
    ''' </summary>
    Public Property B2_SBCess_First() As Double
        Get
            Return m_B2_SBCess_First
        End Get
        Set(ByVal value As Double)
            ' Trace from 0 to 12.5: the setter stores 12.5, sets the flag, announces
            ' "B2_SBCess_First" and recalculates when not busy. Setting 12.5 again does nothing.
            If (m_B2_SBCess_First <> value) Then
                m_B2_SBCess_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_SBCess_First"))
                ' A failing ReCalculate leaves 12.5 stored, flagged and announced, the same
                ' exception order as every other setter here.
                If (Not IsBusyInCalculating) Then ReCalculate()
            End If
        End Set
    End Property
End Class
