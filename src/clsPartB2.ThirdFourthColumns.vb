Imports System.ComponentModel

Partial Public Class clsPartB2
    Implements INotifyPropertyChanged


#Region "Properties"

    ''' <summary>
    ''' Every property in this region follows one setter pattern. It skips unchanged values, stores
    ''' the value, marks the return modified, announces the change, and then recalculates unless a
    ''' calculation is already running. Any change to that order has to be copied to every property,
    ''' or entries will disagree on when the totals refresh.
    ''' </summary>
    Property B2_20_Second As Double
        Set(value As Double)
            ' Exact Double equality is used, so setting an entry to the value it already holds
            ' does nothing: no modified flag, no event, no recalculation. Values that differ only
            ' by rounding still count as changes. For example, 0.1 + 0.2 is stored as
            ' 0.30000000000000004, which is not equal to 0.3. NaN never equals itself, so
            ' assigning Double.NaN passes this check every time and recalculates each time.
            If m_B2_20_Second = value Then Exit Property

            ' The field and the flag are set before the event is raised. A handler that reads
            ' B2_20_Second back, or checks whether the return is modified, therefore already sees
            ' the new state. In this region m_Changed is only ever set to True and never cleared.
            m_B2_20_Second = value : m_Changed = True

            ' The name string must match the property name exactly. Binding matches on that text,
            ' so a mismatch leaves the screen showing the old figure without raising any error.
            ' Renaming the property means renaming this string too.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_20_Second"))

            ' While IsBusyInCalculating is True, the new value is still stored and announced, but
            ' no further ReCalculate is started. This means a calculation that assigns to these
            ' properties does not recurse into itself. Outside a calculation, every change that
            ' passes the equality check starts one full recalculation.
            If Me.IsBusyInCalculating = False Then
                ' This runs after the event, so listeners hear about this entry before ReCalculate
                ' starts.
                Call ReCalculate()
            End If
        End Set
        Get
            ' The getter only returns the field. Reading any entry from inside ReCalculate cannot
            ' mark the return modified or start another calculation.
            Return m_B2_20_Second
        End Get
    End Property

    ''' <summary>
    ''' This is the same pattern as B2_20_Second; only the backing field and the event name differ.
    ''' </summary>
    Property B2_21_Second As Double
        Set(value As Double)
            ' Positive and negative zero compare equal as Double, so assigning -0.0 while the
            ' field holds 0.0 leaves here at once. The field keeps its old sign, and nothing is
            ' flagged, announced or recalculated.
            If m_B2_21_Second = value Then Exit Property

            ' From this line on the change is committed. Nothing later in the setter puts the old
            ' value back or clears the flag, even if a handler or ReCalculate throws.
            m_B2_21_Second = value : m_Changed = True

            ' The event name here is "B2_21_Second". If a neighbouring property is copied without
            ' updating this string, the wrong entry gets notified and this one never refreshes on
            ' screen.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_21_Second"))

            ' The flag is read only after every PropertyChanged handler has returned. If a handler
            ' assigns a different entry while no calculation is running, that entry's ReCalculate
            ' runs first and this entry's run follows it.
            If Me.IsBusyInCalculating = False Then
                ' If ReCalculate throws, the exception leaves this setter with B2_21_Second
                ' already stored, flagged and announced. The entry then holds a value that no
                ' completed calculation has used yet.
                Call ReCalculate()
            End If
        End Set
        Get
            ' Reads apply no rounding and no check, so a value such as 1E-300 comes back exactly
            ' as it was stored.
            Return m_B2_21_Second
        End Get
    End Property

    ''' <summary>
    ''' Entries with the _Third suffix run from 1 to 21 and use the same setter pattern. Setting
    ''' several of them in a row outside a calculation runs ReCalculate once per entry that actually
    ''' changes.
    ''' </summary>
    Property B2_1_Third As Double
        Set(value As Double)
            ' Example: with B2_1_Third at 0, assigning 5 marks the return modified, raises one
            ' event and, outside a calculation, runs ReCalculate once. Assigning 5 again does none
            ' of these. Assigning 7 afterwards runs ReCalculate a second time.
            If m_B2_1_Third = value Then Exit Property

            ' Arguments of other numeric types are widened to Double before the setter runs. A
            ' Single 0.1F arrives as about 0.100000001490116, which differs from the Double 0.1,
            ' so assigning one after the other counts as a change.
            m_B2_1_Third = value : m_Changed = True

            ' RaiseEvent does nothing when no handler is attached. Without any binding, the setter
            ' still stores, flags and recalculates.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_1_Third"))

            If Me.IsBusyInCalculating = False Then
                ' Handlers have already run synchronously on the caller's thread by the time this
                ' call starts, so a slow handler delays the recalculation by its own duration.
                Call ReCalculate()
            End If
        End Set
        Get
            ' During a run of ReCalculate this returns the latest assignment, including one made
            ' earlier in that same run.
            Return m_B2_1_Third
        End Get
    End Property

    ''' <summary>
    ''' A Property with no access modifier inside a class is Public. Both accessors of this entry,
    ''' like those of every entry in this region, can be used by any code holding the instance.
    ''' </summary>
    Property B2_2_Third As Double
        Set(value As Double)
            ' Positive infinity equals itself, so assigning Double.PositiveInfinity twice
            ' recalculates only the first time. NaN is the only value that never settles at this
            ' test.
            If m_B2_2_Third = value Then Exit Property

            m_B2_2_Third = value : m_Changed = True

            ' The event carries only the name. The field was overwritten before this line, so a
            ' handler cannot learn the previous value from the event or from the getter.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_2_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_2_Third
        End Get
    End Property

    ''' <summary>
    ''' Example of the modified flag: with B2_3_Third at 0, assigning 4 and then 0 again runs
    ''' ReCalculate twice and leaves m_Changed True, even though the entry ends where it started.
    ''' </summary>
    Property B2_3_Third As Double
        Set(value As Double)
            If m_B2_3_Third = value Then Exit Property

            m_B2_3_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_3_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_3_Third
        End Get
    End Property

    Property B2_4_Third As Double
        Set(value As Double)
            ' Rounding can also turn an assignment into a no-op. 1 + 1E-17 evaluates to exactly
            ' 1.0, so assigning it while B2_4_Third holds 1 stops here.
            If m_B2_4_Third = value Then Exit Property

            m_B2_4_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_4_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_4_Third
        End Get
    End Property

    Property B2_5_Third As Double
        Set(value As Double)
            If m_B2_5_Third = value Then Exit Property

            m_B2_5_Third = value : m_Changed = True

            ' A handler that assigns B2_5_Third a different value re-enters this setter before the
            ' outer call reaches ReCalculate. The inner call recalculates first. The outer call
            ' then recalculates again, with the handler's value in the field rather than the one
            ' first passed in.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_5_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_5_Third
        End Get
    End Property

    Property B2_6_Third As Double
        Set(value As Double)
            ' A two-way binding that writes the same figure back during the event stops at this
            ' test, so echoing a value back does not loop.
            If m_B2_6_Third = value Then Exit Property

            m_B2_6_Third = value : m_Changed = True

            ' A new PropertyChangedEventArgs is created for each real change. Assignments that
            ' leave at the equality test allocate nothing.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_6_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_6_Third
        End Get
    End Property

    Property B2_7_Third As Double
        Set(value As Double)
            ' The test compares stored Doubles, so 1/3 and 0.333333333333333 are different values.
            ' Assigning the rounded figure over the computed one counts as a change.
            If m_B2_7_Third = value Then Exit Property

            m_B2_7_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_7_Third"))

            ' Handlers that read figures produced by ReCalculate during the event still see the
            ' results of the previous calculation, because the run for this change has not started
            ' yet.
            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_7_Third
        End Get
    End Property

    Property B2_8_Third As Double
        Set(value As Double)
            If m_B2_8_Third = value Then Exit Property

            m_B2_8_Third = value : m_Changed = True

            ' Handlers receive Me as the sender, so one handler attached to several instances can
            ' tell which instance changed B2_8_Third.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_8_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_8_Third
        End Get
    End Property

    Property B2_9_Third As Double
        Set(value As Double)
            ' Exit Property returns quietly. The caller gets no sign that the assignment was
            ' ignored, and the getter simply returns the unchanged value.
            If m_B2_9_Third = value Then Exit Property

            m_B2_9_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_9_Third"))

            ' The modified flag was already set above, whether or not a calculation is running. A
            ' calculation that writes a new value into any entry here therefore marks the return
            ' modified too.
            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_9_Third
        End Get
    End Property

    Property B2_10_Third As Double
        Set(value As Double)
            ' An Integer argument such as 7 widens to exactly 7.0, so assigning 7 while
            ' B2_10_Third holds 7.0 stops here.
            If m_B2_10_Third = value Then Exit Property

            m_B2_10_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_10_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_10_Third
        End Get
    End Property

    Property B2_11_Third As Double
        Set(value As Double)
            If m_B2_11_Third = value Then Exit Property

            m_B2_11_Third = value : m_Changed = True

            ' If one of several attached handlers throws, the handlers after it are not called and
            ' ReCalculate is skipped for this change. The new value stays in the field, unused by
            ' any calculation, until ReCalculate next runs.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_11_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_11_Third
        End Get
    End Property

    Property B2_12_Third As Double
        Set(value As Double)
            ' Large amounts lose small steps. 1E16 + 1 evaluates to 1E16, so assigning it while
            ' B2_12_Third holds 1E16 is treated as no change.
            If m_B2_12_Third = value Then Exit Property

            m_B2_12_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_12_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_12_Third
        End Get
    End Property

    Property B2_13_Third As Double
        Set(value As Double)
            If m_B2_13_Third = value Then Exit Property

            m_B2_13_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_13_Third"))

            If Me.IsBusyInCalculating = False Then
                ' ReCalculate runs to completion before the setter returns, so the caller's next
                ' statement already sees the results of this change.
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_13_Third
        End Get
    End Property

    Property B2_14_Third As Double
        Set(value As Double)
            ' 0.7 + 0.1 evaluates to 0.7999999999999999. If B2_14_Third was set from that sum,
            ' assigning 0.8 afterwards passes this test and recalculates.
            If m_B2_14_Third = value Then Exit Property

            m_B2_14_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_14_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_14_Third
        End Get
    End Property

    Property B2_15_Third As Double
        Set(value As Double)
            If m_B2_15_Third = value Then Exit Property

            m_B2_15_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_15_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_15_Third
        End Get
    End Property

    Property B2_16_Third As Double
        Set(value As Double)
            If m_B2_16_Third = value Then Exit Property

            ' m_Changed is one flag shared by every entry. After this line the return counts as
            ' modified no matter which entry changed, and the flag does not record which one it
            ' was.
            m_B2_16_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_16_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_16_Third
        End Get
    End Property

    Property B2_17_Third As Double
        Set(value As Double)
            If m_B2_17_Third = value Then Exit Property

            m_B2_17_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_17_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_17_Third
        End Get
    End Property

    Property B2_18_Third As Double
        Set(value As Double)
            If m_B2_18_Third = value Then Exit Property

            m_B2_18_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_18_Third"))

            ' Because this test comes after the event, a handler that reads IsBusyInCalculating
            ' sees the same state that decides whether this change recalculates.
            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_18_Third
        End Get
    End Property

    Property B2_19_Third As Double
        Set(value As Double)
            If m_B2_19_Third = value Then Exit Property

            m_B2_19_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_19_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_19_Third
        End Get
    End Property

    Property B2_20_Third As Double
        Set(value As Double)
            ' Double.Epsilon, the smallest positive Double, differs from 0. Assigning it while
            ' B2_20_Third holds 0 is a real change and runs a full recalculation.
            If m_B2_20_Third = value Then Exit Property

            m_B2_20_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_20_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_20_Third
        End Get
    End Property

    Property B2_21_Third As Double
        Set(value As Double)
            If m_B2_21_Third = value Then Exit Property

            m_B2_21_Third = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_21_Third"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_21_Third
        End Get
    End Property

    ''' <summary>
    ''' The _Fourth entries also run from 1 to 21 with the same pattern. Each one keeps its own
    ''' backing field and its own event name.
    ''' </summary>
    Property B2_1_Fourth As Double
        Set(value As Double)
            ' No range check is made. Zero, negative amounts and very large values are all stored
            ' and passed on to ReCalculate as given.
            If m_B2_1_Fourth = value Then Exit Property

            m_B2_1_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_1_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_1_Fourth
        End Get
    End Property

    Property B2_2_Fourth As Double
        Set(value As Double)
            ' Negative values get no special handling. With B2_2_Fourth at 250, assigning -250
            ' stores it, sets the flag, raises "B2_2_Fourth" and, outside a calculation,
            ' recalculates once.
            If m_B2_2_Fourth = value Then Exit Property

            m_B2_2_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_2_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_2_Fourth
        End Get
    End Property

    Property B2_3_Fourth As Double
        Set(value As Double)
            If m_B2_3_Fourth = value Then Exit Property

            m_B2_3_Fourth = value : m_Changed = True

            ' A handler that listens to every name receives one event per real change. Changing
            ' all 21 _Fourth entries to new values therefore raises 21 events and, outside a
            ' calculation, starts 21 runs.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_3_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_3_Fourth
        End Get
    End Property

    Property B2_4_Fourth As Double
        Set(value As Double)
            If m_B2_4_Fourth = value Then Exit Property

            m_B2_4_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_4_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_4_Fourth
        End Get
    End Property

    Property B2_5_Fourth As Double
        Set(value As Double)
            If m_B2_5_Fourth = value Then Exit Property

            m_B2_5_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_5_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_5_Fourth
        End Get
    End Property

    Property B2_6_Fourth As Double
        Set(value As Double)
            If m_B2_6_Fourth = value Then Exit Property

            m_B2_6_Fourth = value : m_Changed = True

            ' Handlers are called in the order they were attached, all before the calculation step
            ' below.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_6_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_6_Fourth
        End Get
    End Property

    Property B2_7_Fourth As Double
        Set(value As Double)
            If m_B2_7_Fourth = value Then Exit Property

            m_B2_7_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_7_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_7_Fourth
        End Get
    End Property

    Property B2_8_Fourth As Double
        Set(value As Double)
            ' Double.NegativeInfinity also equals itself, so at this test it behaves like any
            ' ordinary repeated value.
            If m_B2_8_Fourth = value Then Exit Property

            m_B2_8_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_8_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_8_Fourth
        End Get
    End Property

    Property B2_9_Fourth As Double
        Set(value As Double)
            If m_B2_9_Fourth = value Then Exit Property

            m_B2_9_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_9_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_9_Fourth
        End Get
    End Property

    Property B2_10_Fourth As Double
        Set(value As Double)
            If m_B2_10_Fourth = value Then Exit Property

            m_B2_10_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_10_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_10_Fourth
        End Get
    End Property

    Property B2_11_Fourth As Double
        Set(value As Double)
            If m_B2_11_Fourth = value Then Exit Property

            m_B2_11_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_11_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_11_Fourth
        End Get
    End Property

    Property B2_12_Fourth As Double
        Set(value As Double)
            If m_B2_12_Fourth = value Then Exit Property

            m_B2_12_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_12_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_12_Fourth
        End Get
    End Property

    Property B2_13_Fourth As Double
        Set(value As Double)
            If m_B2_13_Fourth = value Then Exit Property

            m_B2_13_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_13_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_13_Fourth
        End Get
    End Property

    Property B2_14_Fourth As Double
        Set(value As Double)
            ' Example: B2_14_Fourth at 12.5 assigned 12.50 stops here, because both literals are
            ' the same Double. Assigned 12.51, it stores, flags, announces and recalculates.
            If m_B2_14_Fourth = value Then Exit Property

            m_B2_14_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_14_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_14_Fourth
        End Get
    End Property

    Property B2_15_Fourth As Double
        Set(value As Double)
            If m_B2_15_Fourth = value Then Exit Property

            m_B2_15_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_15_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_15_Fourth
        End Get
    End Property

    Property B2_16_Fourth As Double
        Set(value As Double)
            If m_B2_16_Fourth = value Then Exit Property

            m_B2_16_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_16_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_16_Fourth
        End Get
    End Property

    Property B2_17_Fourth As Double
        Set(value As Double)
            If m_B2_17_Fourth = value Then Exit Property

            ' The field and the flag are written together. No path in this setter updates one
            ' without the other once the equality test has passed.
            m_B2_17_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_17_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_17_Fourth
        End Get
    End Property

    Property B2_18_Fourth As Double
        Set(value As Double)
            If m_B2_18_Fourth = value Then Exit Property

            m_B2_18_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_18_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_18_Fourth
        End Get
    End Property

    Property B2_19_Fourth As Double
        Set(value As Double)
            If m_B2_19_Fourth = value Then Exit Property

            m_B2_19_Fourth = value : m_Changed = True

            ' The event name differs from the neighbouring entries only in its number.
            ' B2_19_Fourth and B2_18_Fourth must each keep their own string so that each entry
            ' refreshes on its own.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_19_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_19_Fourth
        End Get
    End Property

    Property B2_20_Fourth As Double
        Set(value As Double)
            If m_B2_20_Fourth = value Then Exit Property

            m_B2_20_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_20_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_20_Fourth
        End Get
    End Property

    Property B2_21_Fourth As Double
        Set(value As Double)
            If m_B2_21_Fourth = value Then Exit Property

            m_B2_21_Fourth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_21_Fourth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_21_Fourth
        End Get
    End Property

    ''' <summary>
    ''' The _Fifth entries in this region run from 1 to 11 and follow the same pattern as the other
    ''' groups.
    ''' </summary>
    Property B2_1_Fifth As Double
        Set(value As Double)
            If m_B2_1_Fifth = value Then Exit Property

            m_B2_1_Fifth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_1_Fifth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_1_Fifth
        End Get
    End Property

    ''' <summary>
    ''' The eleven _Fifth entries here share the same equality test, so the zero, infinity and
    ''' rounding cases described for the other groups apply to them unchanged.
    ''' </summary>
    Property B2_2_Fifth As Double
        Set(value As Double)
            If m_B2_2_Fifth = value Then Exit Property

            m_B2_2_Fifth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_2_Fifth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_2_Fifth
        End Get
    End Property

    Property B2_3_Fifth As Double
        Set(value As Double)
            If m_B2_3_Fifth = value Then Exit Property

            ' When this runs during a calculation, the stored value is what later reads of
            ' B2_3_Fifth in that same run return, since the getter reads this field directly.
            m_B2_3_Fifth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_3_Fifth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_3_Fifth
        End Get
    End Property

    Property B2_4_Fifth As Double
        Set(value As Double)
            If m_B2_4_Fifth = value Then Exit Property

            m_B2_4_Fifth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_4_Fifth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_4_Fifth
        End Get
    End Property

    Property B2_5_Fifth As Double
        Set(value As Double)
            If m_B2_5_Fifth = value Then Exit Property

            m_B2_5_Fifth = value : m_Changed = True

            ' With B2_5_Fifth at 0, assigning 1E-17 is a real change, because the test is exact.
            ' Only values that round to the stored Double, as in 1 + 1E-17 against 1, are skipped.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_5_Fifth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_5_Fifth
        End Get
    End Property

    Property B2_6_Fifth As Double
        Set(value As Double)
            If m_B2_6_Fifth = value Then Exit Property

            m_B2_6_Fifth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_6_Fifth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_6_Fifth
        End Get
    End Property

    Property B2_7_Fifth As Double
        Set(value As Double)
            If m_B2_7_Fifth = value Then Exit Property

            m_B2_7_Fifth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_7_Fifth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_7_Fifth
        End Get
    End Property

    Property B2_8_Fifth As Double
        Set(value As Double)
            If m_B2_8_Fifth = value Then Exit Property

            m_B2_8_Fifth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_8_Fifth"))

            If Me.IsBusyInCalculating = False Then
                ' Outside a calculation, this call is the only point where a change to B2_8_Fifth
                ' reaches ReCalculate. A value stored while IsBusyInCalculating is True waits for
                ' the next run started elsewhere.
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_8_Fifth
        End Get
    End Property

    Property B2_9_Fifth As Double
        Set(value As Double)
            If m_B2_9_Fifth = value Then Exit Property

            m_B2_9_Fifth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_9_Fifth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_9_Fifth
        End Get
    End Property

    Property B2_10_Fifth As Double
        Set(value As Double)
            If m_B2_10_Fifth = value Then Exit Property

            m_B2_10_Fifth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_10_Fifth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            Return m_B2_10_Fifth
        End Get
    End Property

    Property B2_11_Fifth As Double
        Set(value As Double)
            ' Assigning B2_11_Fifth from a Single such as 2.5F is exact, because 2.5 is
            ' representable in both types. A Single like 0.3F widens to a Double that differs from
            ' 0.3 and so counts as a change.
            If m_B2_11_Fifth = value Then Exit Property

            m_B2_11_Fifth = value : m_Changed = True

            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_11_Fifth"))

            If Me.IsBusyInCalculating = False Then
                Call ReCalculate()
            End If
        End Set
        Get
            ' The getter has no side effects, so a binding that re-reads B2_11_Fifth after each
            ' event costs only a field read.
            Return m_B2_11_Fifth
        End Get
    End Property
#End Region

End Class
