Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' Every property in this file uses the same setter sequence: it returns early on an equal
    ''' value, otherwise stores the field, sets m_Changed, raises PropertyChanged under its own
    ''' name, and finally calls ReCalculate unless IsBusyInCalculating is True.
    ''' </summary>
    Public Property B1_17_Second() As Double
        Get
            ' The getter computes nothing and returns the field exactly as last stored, so reading
            ' it never triggers ReCalculate or raises an event.
            Return m_B1_17_Second
        End Get
        Set(ByVal value As Double)
            ' This is exact Double inequality. If 0.3 is stored and 0.1 + 0.2 is assigned, the new
            ' value is 0.30000000000000004, which differs, so the event and recalculation still
            ' run. An identical value skips every step, including m_Changed.
            If m_B1_17_Second <> value Then
                ' The field is written before the event is raised, so any PropertyChanged handler
                ' that reads B1_17_Second already sees the new value.
                m_B1_17_Second = value
                ' Nothing in this file ever sets m_Changed back to False. Once any property here
                ' changes, the flag stays True, even if a later set restores the earlier value.
                m_Changed = True
                ' The string has to match the property name exactly, because listeners that look
                ' up properties by name, such as data bindings, would not refresh for a misspelt
                ' name. RaiseEvent does nothing when there are no subscribers.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_17_Second"))
                ' ReCalculate runs only after the event, so handlers observe the input change
                ' before any recalculation. While IsBusyInCalculating is True, the value is stored
                ' and announced but no recalculation follows from this set.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Worked example: with 4 stored, assigning 4 does nothing at all. Assigning 4.5 stores 4.5,
    ''' sets m_Changed, raises "B1_18_Second" and then calls ReCalculate if the class is not busy.
    ''' </summary>
    Public Property B1_18_Second() As Double
        Get
            Return m_B1_18_Second
        End Get
        Set(ByVal value As Double)
            ' In .NET, NaN <> NaN is True. Assigning Double.NaN over a stored NaN therefore counts
            ' as a change every time and repeats the event and the recalculation.
            If m_B1_18_Second <> value Then
                m_B1_18_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_18_Second"))
                ' The busy flag is read at the moment of each set, so a set made while
                ' IsBusyInCalculating is True is not replayed when the flag later clears.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_19_Second() As Double
        Get
            Return m_B1_19_Second
        End Get
        Set(ByVal value As Double)
            ' The values 0.0 and -0.0 compare equal, so switching between them is ignored and the
            ' field keeps whichever zero was stored first.
            If m_B1_19_Second <> value Then
                m_B1_19_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_19_Second"))
                ' Each changed set can start a full ReCalculate. Assigning several of these
                ' properties one after another while not busy therefore recalculates once per
                ' changed value, not once for the batch.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_20_Second() As Double
        Get
            Return m_B1_20_Second
        End Get
        Set(ByVal value As Double)
            ' PositiveInfinity equals itself, so assigning it again over a stored infinity is
            ' treated as no change, unlike NaN.
            If m_B1_20_Second <> value Then
                m_B1_20_Second = value
                m_Changed = True
                ' If a PropertyChanged handler throws, the exception leaves the setter before
                ' ReCalculate is reached. The field and m_Changed have already been updated at
                ' that point.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_20_Second"))
                ' If ReCalculate throws, the new value, the m_Changed flag and the notification
                ' are already in place, so the caller gets an exception for a set that has
                ' otherwise completed.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_21_Second() As Double
        Get
            Return m_B1_21_Second
        End Get
        Set(ByVal value As Double)
            ' The value arrives by value as a Double, so the comparison and the stored field
            ' always hold the same 64-bit number that the caller passed.
            If m_B1_21_Second <> value Then
                m_B1_21_Second = value
                m_Changed = True
                ' Handlers receive Me as the sender, which lets one handler serve several
                ' instances and tell them apart.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_21_Second"))
                ' This is the last property of the Second group. Like the others, it leaves any
                ' recalculation during a busy phase to the code that set IsBusyInCalculating.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    'Third

    Public Property B1_1_Third() As Double
        Get
            ' The Third group, B1_1_Third to B1_21_Third, repeats the Second pattern. Each event
            ' name must read "B1_<row>_Third" so that it matches its own property.
            Return m_B1_1_Third
        End Get
        Set(ByVal value As Double)
            ' A freshly initialised Double field is 0, so assigning 0 to a property that has never
            ' been set passes this check as unchanged and raises no event.
            If m_B1_1_Third <> value Then
                m_B1_1_Third = value
                m_Changed = True
                ' If a handler assigns a different property of this object, that property's own
                ' setter runs in full, including its ReCalculate, before this setter reaches its
                ' own ReCalculate call.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_1_Third"))
                ' Because ReCalculate comes last, a ReCalculate triggered by a nested set inside a
                ' handler runs before this one, so one outer set can cause two recalculations.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_2_Third() As Double
        Get
            Return m_B1_2_Third
        End Get
        Set(ByVal value As Double)
            ' If a handler writes the same value back to this property, the inequality check stops
            ' it, so there is no endless loop. A different value re-enters this setter and raises
            ' a nested event.
            If m_B1_2_Third <> value Then
                m_B1_2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_2_Third"))
                ' The skip is decided by IsBusyInCalculating = False alone, so the setter never
                ' starts a recalculation while one is flagged as running.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_3_Third() As Double
        Get
            Return m_B1_3_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_3_Third <> value Then
                ' Assignment happens only inside the If, so an unchanged value leaves the field as
                ' it was without even rewriting it.
                m_B1_3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_3_Third"))
                ' Worked example: if IsBusyInCalculating is True and 7 replaces 6, the field
                ' becomes 7 and "B1_3_Third" is raised, but ReCalculate is not called from here.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_4_Third() As Double
        Get
            Return m_B1_4_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_4_Third <> value Then
                m_B1_4_Third = value
                m_Changed = True
                ' PropertyChangedEventArgs is created fresh on each change, carrying only the
                ' name. Listeners must read the property again to get the new value.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_4_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_5_Third() As Double
        Get
            Return m_B1_5_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_5_Third <> value Then
                m_B1_5_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_5_Third"))
                ' Order matters here: moving ReCalculate above RaiseEvent would let listeners see
                ' recalculated state before they are told that this input changed.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_6_Third() As Double
        Get
            Return m_B1_6_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_6_Third <> value Then
                m_B1_6_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_6_Third"))
                ' Everything runs on the calling thread with no locking. Sets coming from several
                ' threads could interleave the store, the flag, the event and ReCalculate.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property B1_7_Third() As Double
        Get
            Return m_B1_7_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_7_Third <> value Then
                m_B1_7_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_7_Third"))
                ' Any finite non-equal value is accepted. There is no range check, so negative or
                ' very large numbers are stored and announced unchanged.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_8_Third() As Double
        Get
            Return m_B1_8_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_8_Third <> value Then
                m_B1_8_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_8_Third"))
                ' Values that differ only in the last bit, such as 1.0 and 1.0000000000000002,
                ' still count as different and cause a full notify-and-recalculate cycle.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_9_Third() As Double
        Get
            Return m_B1_9_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_9_Third <> value Then
                m_B1_9_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_9_Third"))
                ' The m_Changed flag is set even if ReCalculate is skipped, so a change made
                ' during a busy phase is still recorded.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_10_Third() As Double
        Get
            Return m_B1_10_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_10_Third <> value Then
                m_B1_10_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_10_Third"))
                ' The "B1_10_Third" text is matched to the property only by convention. Renaming
                ' the property without changing this string leaves listeners watching the old
                ' name.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_11_Third() As Double
        Get
            Return m_B1_11_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_11_Third <> value Then
                m_B1_11_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_11_Third"))
                ' Each setter reads IsBusyInCalculating when it runs. If a handler changes that
                ' flag, it changes whether this call recalculates.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_12_Third() As Double
        Get
            Return m_B1_12_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_12_Third <> value Then
                m_B1_12_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_12_Third"))
                ' A subscriber that throws stops any later subscribers in the invocation list from
                ' being called, and ReCalculate is skipped for this set.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_13_Third() As Double
        Get
            Return m_B1_13_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_13_Third <> value Then
                m_B1_13_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_13_Third"))
                ' As with every other setter here, one changed assignment produces exactly one
                ' event, raised before the possible ReCalculate.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_14_Third() As Double
        Get
            Return m_B1_14_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_14_Third <> value Then
                m_B1_14_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_14_Third"))
                ' This closes rows 1 to 14 of the Third group. Rows 15 to 21 follow with an
                ' identical setter shape.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    'Thrid---

    Public Property B1_15_Third() As Double
        Get
            ' The getter is unaffected by IsBusyInCalculating, so reads during a recalculation
            ' return the current field value.
            Return m_B1_15_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_15_Third <> value Then
                m_B1_15_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_15_Third"))
                ' Worked example: assigning NaN over a stored 3 is a change (3 <> NaN is True), so
                ' NaN is stored, announced and passed on to ReCalculate.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_16_Third() As Double
        Get
            Return m_B1_16_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_16_Third <> value Then
                m_B1_16_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_16_Third"))
                ' Assigning 5 over a stored NaN also counts as a change, because NaN compares
                ' unequal to everything, including itself.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_17_Third() As Double
        Get
            Return m_B1_17_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_17_Third <> value Then
                m_B1_17_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_17_Third"))
                ' When not busy, ReCalculate runs synchronously inside the setter, so the
                ' assignment returns to the caller only after the recalculation has finished.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_18_Third() As Double
        Get
            Return m_B1_18_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_18_Third <> value Then
                m_B1_18_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_18_Third"))
                ' The event is raised only on a real change, so a UI that pushes the same value
                ' back after a refresh does not trigger a second recalculation.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_19_Third() As Double
        Get
            Return m_B1_19_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_19_Third <> value Then
                m_B1_19_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_19_Third"))
                ' If m_B1_19_Third is changed directly rather than through this setter, none of
                ' the flag, event or recalculation steps happen.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_20_Third() As Double
        Get
            Return m_B1_20_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_20_Third <> value Then
                m_B1_20_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_20_Third"))
                ' This row's flag, event and recalculation behave exactly as in row 1, so adding a
                ' row means copying this block and changing all three names consistently.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_21_Third() As Double
        Get
            Return m_B1_21_Third
        End Get
        Set(ByVal value As Double)
            If m_B1_21_Third <> value Then
                m_B1_21_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_21_Third"))
                ' This is the last Third property; the Fourth group that follows uses the same
                ' guard and call order.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    'Fourth

    Public Property B1_1_Fourth() As Double
        Get
            ' Fourth-group getters, B1_1_Fourth to B1_21_Fourth, likewise return their own
            ' m_..._Fourth field and nothing else.
            Return m_B1_1_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_1_Fourth <> value Then
                m_B1_1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_1_Fourth"))
                ' Worked example: changing B1_1_Fourth from 1 to 2 while not busy gives, in order,
                ' field 2, m_Changed True, event "B1_1_Fourth", then ReCalculate.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_2_Fourth() As Double
        Get
            Return m_B1_2_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_2_Fourth <> value Then
                m_B1_2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_2_Fourth"))
                ' A handler that reads other properties here sees their values from before this
                ' set's ReCalculate, because the recalculation has not yet run.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_3_Fourth() As Double
        Get
            Return m_B1_3_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_3_Fourth <> value Then
                m_B1_3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_3_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_4_Fourth() As Double
        Get
            Return m_B1_4_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_4_Fourth <> value Then
                m_B1_4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_4_Fourth"))
                ' Negative zero again compares equal to zero, so -0.0 over 0 raises nothing and
                ' the stored sign does not change.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_5_Fourth() As Double
        Get
            Return m_B1_5_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_5_Fourth <> value Then
                m_B1_5_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_5_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_6_Fourth() As Double
        Get
            Return m_B1_6_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_6_Fourth <> value Then
                m_B1_6_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_6_Fourth"))
                ' Row 6 closes the first sub-block of the Fourth group. Rows 7 onward keep the
                ' same four-step sequence.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property B1_7_Fourth() As Double
        Get
            Return m_B1_7_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_7_Fourth <> value Then
                m_B1_7_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_7_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_8_Fourth() As Double
        Get
            Return m_B1_8_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_8_Fourth <> value Then
                m_B1_8_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_8_Fourth"))
                ' Setting the same property twice to alternating values, such as 1 then 2 then 1,
                ' produces three events and three recalculations. No coalescing takes place.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_9_Fourth() As Double
        Get
            Return m_B1_9_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_9_Fourth <> value Then
                m_B1_9_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_9_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_10_Fourth() As Double
        Get
            Return m_B1_10_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_10_Fourth <> value Then
                m_B1_10_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_10_Fourth"))
                ' The busy flag suppresses only ReCalculate; the PropertyChanged event is raised
                ' whether or not the class is busy.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_11_Fourth() As Double
        Get
            Return m_B1_11_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_11_Fourth <> value Then
                m_B1_11_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_11_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_12_Fourth() As Double
        Get
            Return m_B1_12_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_12_Fourth <> value Then
                m_B1_12_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_12_Fourth"))
                ' Keeping the event name, the field and the property on the same row number is
                ' what ties a listener's name lookup to this value.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_13_Fourth() As Double
        Get
            Return m_B1_13_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_13_Fourth <> value Then
                m_B1_13_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_13_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_14_Fourth() As Double
        Get
            Return m_B1_14_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_14_Fourth <> value Then
                m_B1_14_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_14_Fourth"))
                ' This row finishes rows 1 to 14 of the Fourth group; rows 15 to 21 follow
                ' unchanged in form.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    'Fourth---

    Public Property B1_15_Fourth() As Double
        Get
            Return m_B1_15_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_15_Fourth <> value Then
                m_B1_15_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_15_Fourth"))
                ' Worked example: with 10 stored, assigning 10.0 is equal and does nothing.
                ' Assigning 10.5 runs the full sequence under the name "B1_15_Fourth".
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_16_Fourth() As Double
        Get
            Return m_B1_16_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_16_Fourth <> value Then
                m_B1_16_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_16_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_17_Fourth() As Double
        Get
            Return m_B1_17_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_17_Fourth <> value Then
                m_B1_17_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_17_Fourth"))
                ' Because the setter returns after ReCalculate, a caller that reads dependent
                ' values right after this set sees them already recalculated, unless
                ' IsBusyInCalculating was True.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_18_Fourth() As Double
        Get
            Return m_B1_18_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_18_Fourth <> value Then
                m_B1_18_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_18_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_19_Fourth() As Double
        Get
            Return m_B1_19_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_19_Fourth <> value Then
                m_B1_19_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_19_Fourth"))
                ' There is no Try block, so any exception from RaiseEvent or ReCalculate reaches
                ' the caller of this property.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_20_Fourth() As Double
        Get
            Return m_B1_20_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_20_Fourth <> value Then
                m_B1_20_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_20_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_21_Fourth() As Double
        Get
            Return m_B1_21_Fourth
        End Get
        Set(ByVal value As Double)
            If m_B1_21_Fourth <> value Then
                m_B1_21_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_21_Fourth"))
                ' This is the last Fourth property. From here on the Fifth group repeats the
                ' pattern, naming each event "B1_<row>_Fifth".
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    'Fifth

    Public Property B1_1_Fifth() As Double
        Get
            Return m_B1_1_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B1_1_Fifth <> value Then
                m_B1_1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_1_Fifth"))
                ' Worked example: the first set of B1_1_Fifth to any non-zero value differs from
                ' the default 0, so it always notifies and, if not busy, recalculates.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_2_Fifth() As Double
        Get
            Return m_B1_2_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B1_2_Fifth <> value Then
                m_B1_2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_2_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_3_Fifth() As Double
        Get
            Return m_B1_3_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B1_3_Fifth <> value Then
                m_B1_3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_3_Fifth"))
                ' As elsewhere, a NaN stored here makes every later assignment count as a change,
                ' including NaN again.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_4_Fifth() As Double
        Get
            Return m_B1_4_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B1_4_Fifth <> value Then
                m_B1_4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_4_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_5_Fifth() As Double
        Get
            Return m_B1_5_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B1_5_Fifth <> value Then
                m_B1_5_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_5_Fifth"))
                ' Whether ReCalculate runs depends only on IsBusyInCalculating at this moment, not
                ' on which property changed.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_6_Fifth() As Double
        Get
            Return m_B1_6_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B1_6_Fifth <> value Then
                m_B1_6_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_6_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property B1_7_Fifth() As Double
        Get
            Return m_B1_7_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B1_7_Fifth <> value Then
                m_B1_7_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_7_Fifth"))
                ' Fifth rows 7 and 8 follow the same rules as rows 1 to 6: exact comparison, store
                ' first, flag, notify, then conditional recalculation.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_8_Fifth() As Double
        Get
            Return m_B1_8_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B1_8_Fifth <> value Then
                m_B1_8_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B1_8_Fifth"))
                ' This is the final property in this part of the class; it keeps the same order,
                ' so listeners see the change before the recalculation.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

End Class
