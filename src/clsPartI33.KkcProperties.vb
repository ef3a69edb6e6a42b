Imports System.ComponentModel

Partial Public Class clsPartI33
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Each value property below follows the same steps in the same order. It compares, stores,
    ''' marks Changed, notifies, and then recalculates unless a recalculation is already running.
    ''' </summary>
    Public Property I3_4_2_1_Fifth() As Double
        Get
            ' The getter only returns the field, with no work of its own. A PropertyChanged
            ' handler or ReCalculate that reads this property while the setter below is still
            ' running therefore sees the value just stored.
            Return m_I3_4_2_1_Fifth
        End Get
        Set(ByVal value As Double)
            ' The equality test keeps a repeated write from raising PropertyChanged or calling
            ' ReCalculate. Without it, writing back a value a binding just read would notify and
            ' recalculate for nothing. 0.0 and -0.0 compare equal, so switching between them is no
            ' change. NaN never equals itself, so writing NaN passes this test every time.
            If m_I3_4_2_1_Fifth <> value Then
                ' The field is stored before the event is raised. That way handlers and
                ' ReCalculate read the new value through the getter, not the old one.
                m_I3_4_2_1_Fifth = value
                ' Changed is marked before the event. A handler that checks Changed during
                ' PropertyChanged already sees True.
                m_Changed = True
                ' Notification comes before ReCalculate. Screens see this entry's new value first,
                ' then any notifications raised by properties that ReCalculate writes.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_1_Fifth"))

                ' While the flag is True, writes made during a recalculation do not call
                ' ReCalculate again. Each of those writes would otherwise re-enter it from inside
                ' its own run.
                If Not IsBusyInCalculating Then
                    ' ReCalculate runs synchronously inside this setter, so the assignment that
                    ' triggered it does not return until the recalculation has finished. If
                    ' ReCalculate throws, the exception leaves the setter with the new value
                    ' stored, Changed set and the event already raised, and none of those steps is
                    ' undone.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same steps as I3_4_2_1_Fifth. Only the field and the event name differ.
    ''' </summary>
    Public Property I3_4_2_1_Sixth() As Double
        Get
            ' This is the same direct read as I3_4_2_1_Fifth. It returns the field as it stands,
            ' including a value that a handler wrote back while this property's own setter was
            ' still running.
            Return m_I3_4_2_1_Sixth
        End Get
        Set(ByVal value As Double)
            ' The test is exact Double equality, with no tolerance. For example, if the field
            ' holds 0.1 + 0.2, which is 0.30000000000000004, and a screen writes 0.3, the two
            ' differ in their last bit. The setter then stores, notifies and recalculates, even
            ' though both numbers may display as 0.3.
            If m_I3_4_2_1_Sixth <> value Then
                m_I3_4_2_1_Sixth = value
                m_Changed = True
                ' When no handler is attached, RaiseEvent does nothing in Visual Basic, so an
                ' instance with nothing bound to it still stores and recalculates normally. When
                ' handlers are attached, each one runs on the calling thread, one after another,
                ' before the busy check below is reached.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_1_Sixth"))

                ' A write made while IsBusyInCalculating is True is still stored, marked and
                ' announced, but it starts no recalculation. The new value affects results only if
                ' the running recalculation reads it after this point, or when a later write made
                ' outside a recalculation calls ReCalculate.
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Row I3_4_2_2, First to Sixth, uses the same compare, store, mark, notify and recalculate
    ''' steps. Each setter passes only its own name to PropertyChanged.
    ''' </summary>
    Public Property I3_4_2_2_First() As Double
        Get
            Return m_I3_4_2_2_First
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_2_First <> value Then
                m_I3_4_2_2_First = value
                m_Changed = True
                ' A handler may write this same property while RaiseEvent is running. If it writes
                ' the value it was just given, the equality test stops it and nothing happens. If
                ' it writes a different value, say 6 after an outer write of 5, the whole setter
                ' runs again inside this call: 6 is stored, announced and recalculated. The outer
                ' setter then resumes and calls ReCalculate a second time, with 6 in place.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_2_First"))

                If Not IsBusyInCalculating Then
                    ' If a PropertyChanged handler threw at the event line, this call is skipped
                    ' and the exception reaches the caller. The field and Changed have already
                    ' been updated by then.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same steps as I3_4_2_2_First. A write here changes only this entry's field and raises only
    ''' its own event name. Any effect on other properties comes through ReCalculate, not through
    ''' this setter.
    ''' </summary>
    Public Property I3_4_2_2_Second() As Double
        Get
            Return m_I3_4_2_2_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_2_Second <> value Then
                m_I3_4_2_2_Second = value
                ' Changed is set whether or not a recalculation is running. Properties written by
                ' ReCalculate itself therefore also leave the flag True whenever their new values
                ' differ from what they held.
                m_Changed = True
                ' PropertyChangedEventArgs carries the name as a plain string that the compiler
                ' does not check. A binding on I3_4_2_2_Second refreshes only when that string
                ' matches its path, so a misspelled literal still builds and runs while the screen
                ' keeps showing the old value.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_2_Second"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same steps as I3_4_2_2_First. Each setter calls ReCalculate on its own, so code that fills
    ''' several entries in turn pays for one recalculation per changed value, not one for the whole
    ''' batch.
    ''' </summary>
    Public Property I3_4_2_2_Third() As Double
        Get
            Return m_I3_4_2_2_Third
        End Get
        Set(ByVal value As Double)
            ' Infinity compares equal to itself. Writing PositiveInfinity twice in a row does work
            ' only the first time, unlike NaN, which passes this test on every write.
            If m_I3_4_2_2_Third <> value Then
                m_I3_4_2_2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_2_Third"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same steps as I3_4_2_2_First. Nothing here checks the range or sign of the value, and the
    ''' setter does no arithmetic. Negatives, zero, Double.MaxValue and infinities are all stored
    ''' exactly as given.
    ''' </summary>
    Public Property I3_4_2_2_Fourth() As Double
        Get
            Return m_I3_4_2_2_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_2_Fourth <> value Then
                m_I3_4_2_2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_2_Fourth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same steps as I3_4_2_2_First. Each real change builds a new PropertyChangedEventArgs, so
    ''' every notification hands handlers their own object.
    ''' </summary>
    Public Property I3_4_2_2_Fifth() As Double
        Get
            Return m_I3_4_2_2_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_2_Fifth <> value Then
                m_I3_4_2_2_Fifth = value
                m_Changed = True
                ' Me is passed as the sender. A handler attached to several instances can tell
                ' which object changed from the sender, and which entry changed from the name in
                ' the arguments.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_2_Fifth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_2_2_Sixth() As Double
        Get
            Return m_I3_4_2_2_Sixth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_2_Sixth <> value Then
                m_I3_4_2_2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_2_Sixth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Row I3_4_2_3, First to Sixth, follows the same steps. A write that matches the stored value
    ''' leaves everything untouched, including Changed.
    ''' </summary>
    Public Property I3_4_2_3_First() As Double
        Get
            Return m_I3_4_2_3_First
        End Get
        Set(ByVal value As Double)
            ' Example: after Changed has been set to False, writing I3_4_2_3_First's current value
            ' again stops here, and Changed still reads False. A caller cannot use Changed to
            ' learn that a write was attempted, only that some stored value actually moved.
            If m_I3_4_2_3_First <> value Then
                m_I3_4_2_3_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_3_First"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same steps as I3_4_2_3_First. If a PropertyChanged handler for this entry writes a different
    ''' property, that property's setter runs to completion inside this one, including its own
    ''' ReCalculate when no recalculation is running. This setter then calls ReCalculate again, so
    ''' one outside write can produce two recalculations.
    ''' </summary>
    Public Property I3_4_2_3_Second() As Double
        Get
            Return m_I3_4_2_3_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_3_Second <> value Then
                m_I3_4_2_3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_3_Second"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_2_3_Third() As Double
        Get
            Return m_I3_4_2_3_Third
        End Get
        Set(ByVal value As Double)
            ' Because NaN never equals the stored NaN, each write of NaN here raises
            ' PropertyChanged, sets Changed and, outside a recalculation, calls ReCalculate again.
            ' Two such writes in a row produce two events and two recalculations.
            If m_I3_4_2_3_Third <> value Then
                m_I3_4_2_3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_3_Third"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_2_3_Fourth() As Double
        Get
            Return m_I3_4_2_3_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_3_Fourth <> value Then
                m_I3_4_2_3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_3_Fourth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_2_3_Fifth() As Double
        Get
            Return m_I3_4_2_3_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_3_Fifth <> value Then
                m_I3_4_2_3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_3_Fifth"))

                ' IsBusyInCalculating is read only after every PropertyChanged handler has
                ' returned, not when the setter began. Its state at this moment decides whether
                ' ReCalculate runs.
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_2_3_Sixth() As Double
        Get
            Return m_I3_4_2_3_Sixth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_3_Sixth <> value Then
                m_I3_4_2_3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_3_Sixth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Row I3_4_2_4, First to Sixth, follows the same steps. Setting any one of them while no
    ''' recalculation is running calls ReCalculate exactly once for that write.
    ''' </summary>
    Public Property I3_4_2_4_First() As Double
        Get
            Return m_I3_4_2_4_First
        End Get
        Set(ByVal value As Double)
            ' Example: if the field holds 0 and 0 is written, the test fails. Clearing an entry
            ' that is already zero raises no event, calls no recalculation and does not mark the
            ' object changed.
            If m_I3_4_2_4_First <> value Then
                m_I3_4_2_4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_4_First"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' The once-per-write count in the row summary holds only when IsBusyInCalculating is False at
    ''' the check. A write made during a recalculation triggers none, so each changed write here
    ''' causes either one recalculation or zero.
    ''' </summary>
    Public Property I3_4_2_4_Second() As Double
        Get
            Return m_I3_4_2_4_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_4_Second <> value Then
                m_I3_4_2_4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_4_Second"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_2_4_Third() As Double
        Get
            Return m_I3_4_2_4_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_4_Third <> value Then
                m_I3_4_2_4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_4_Third"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_2_4_Fourth() As Double
        Get
            Return m_I3_4_2_4_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_4_Fourth <> value Then
                m_I3_4_2_4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_4_Fourth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' If ReCalculate itself assigns this property, that inner write runs this setter again. It
    ''' compares against the newly stored value, stores, announces and skips ReCalculate while the
    ''' busy flag is set. Example: a caller writes 10, ReCalculate then writes 12 here, and the
    ''' caller reads 12 once its assignment returns.
    ''' </summary>
    Public Property I3_4_2_4_Fifth() As Double
        Get
            Return m_I3_4_2_4_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_4_Fifth <> value Then
                m_I3_4_2_4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_4_Fifth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_2_4_Sixth() As Double
        Get
            Return m_I3_4_2_4_Sixth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_4_Sixth <> value Then
                m_I3_4_2_4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_2_4_Sixth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Row I3_4_3_1, First to Sixth, follows the same steps. The event name string in each setter
    ''' must stay equal to the property name.
    ''' </summary>
    Public Property I3_4_3_1_First() As Double
        Get
            Return m_I3_4_3_1_First
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_1_First <> value Then
                m_I3_4_3_1_First = value
                ' Every value property shown here writes the same m_Changed. The flag can say that
                ' something changed, but not which entry or how many.
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_1_First"))

                If Not IsBusyInCalculating Then
                    ' Any events ReCalculate raises arrive while this setter is still on the call
                    ' stack. A handler reacting to them cannot assume that the assignment to
                    ' I3_4_3_1_First has returned to its caller.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_1_Second() As Double
        Get
            Return m_I3_4_3_1_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_1_Second <> value Then
                m_I3_4_3_1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_1_Second"))

                ' The setters only read IsBusyInCalculating and never set or clear it. Whether a
                ' write counts as happening during a recalculation depends entirely on how that
                ' flag is managed around ReCalculate.
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_1_Third() As Double
        Get
            Return m_I3_4_3_1_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_1_Third <> value Then
                m_I3_4_3_1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_1_Third"))

                If Not IsBusyInCalculating Then
                    ' ReCalculate is called without arguments, so nothing tells it which entry
                    ' changed. Each call can only work from the current values of the properties
                    ' it reads.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_1_Fourth() As Double
        Get
            Return m_I3_4_3_1_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_1_Fourth <> value Then
                m_I3_4_3_1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_1_Fourth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_1_Fifth() As Double
        Get
            Return m_I3_4_3_1_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_1_Fifth <> value Then
                m_I3_4_3_1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_1_Fifth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_1_Sixth() As Double
        Get
            Return m_I3_4_3_1_Sixth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_1_Sixth <> value Then
                m_I3_4_3_1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_1_Sixth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Row I3_4_3_2, First to Sixth, follows the same steps. Setting two of these in a row, say
    ''' First to 10 and then Second to 20, calls ReCalculate twice, once after each write.
    ''' </summary>
    Public Property I3_4_3_2_First() As Double
        Get
            Return m_I3_4_3_2_First
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_2_First <> value Then
                m_I3_4_3_2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_2_First"))

                If Not IsBusyInCalculating Then
                    ' With the row summary's example, the first call runs after First becomes 10,
                    ' while Second still holds its old value. Only the second call, after Second
                    ' becomes 20, sees both new values together.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_2_Second() As Double
        Get
            Return m_I3_4_3_2_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_2_Second <> value Then
                m_I3_4_3_2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_2_Second"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_2_Third() As Double
        Get
            Return m_I3_4_3_2_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_2_Third <> value Then
                m_I3_4_3_2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_2_Third"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_2_Fourth() As Double
        Get
            Return m_I3_4_3_2_Fourth
        End Get
        Set(ByVal value As Double)
            ' Only this field is compared, not the row's other entries. Writing the same number to
            ' I3_4_3_2_Fourth that I3_4_3_2_Third already holds is still a change if Fourth held
            ' something else.
            If m_I3_4_3_2_Fourth <> value Then
                m_I3_4_3_2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_2_Fourth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_2_Fifth() As Double
        Get
            Return m_I3_4_3_2_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_2_Fifth <> value Then
                m_I3_4_3_2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_2_Fifth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_2_Sixth() As Double
        Get
            Return m_I3_4_3_2_Sixth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_2_Sixth <> value Then
                m_I3_4_3_2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_2_Sixth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Row I3_4_3_3, First to Sixth, follows the same steps. Like every other setter here, each one
    ''' notifies before it recalculates.
    ''' </summary>
    Public Property I3_4_3_3_First() As Double
        Get
            Return m_I3_4_3_3_First
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_3_First <> value Then
                m_I3_4_3_3_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_3_First"))

                If Not IsBusyInCalculating Then
                    ' When this write comes from inside a recalculation, the event above has
                    ' already fired, so screens see values that ReCalculate produces as each one
                    ' is written, not all at once when it ends.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_3_Second() As Double
        Get
            Return m_I3_4_3_3_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_3_Second <> value Then
                m_I3_4_3_3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_3_Second"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_3_Third() As Double
        Get
            Return m_I3_4_3_3_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_3_Third <> value Then
                m_I3_4_3_3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_3_Third"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_3_Fourth() As Double
        Get
            Return m_I3_4_3_3_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_3_Fourth <> value Then
                m_I3_4_3_3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_3_Fourth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_3_Fifth() As Double
        Get
            Return m_I3_4_3_3_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_3_Fifth <> value Then
                m_I3_4_3_3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_3_Fifth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_3_3_Sixth() As Double
        Get
            Return m_I3_4_3_3_Sixth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_3_3_Sixth <> value Then
                m_I3_4_3_3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_3_3_Sixth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' I3_4_4 has a single row, First to Sixth, without the extra level that I3_4_2 and I3_4_3
    ''' have. Its setters follow the same steps as all the others.
    ''' </summary>
    Public Property I3_4_4_First() As Double
        Get
            ' A binding that reacts to the I3_4_4_First event reads this getter inside the
            ' handler, so it receives the value stored moments before, before any recalculation
            ' for this write has started.
            Return m_I3_4_4_First
        End Get
        Set(ByVal value As Double)
            If m_I3_4_4_First <> value Then
                m_I3_4_4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_4_First"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_4_Second() As Double
        Get
            Return m_I3_4_4_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_4_4_Second <> value Then
                m_I3_4_4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_4_Second"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_4_Third() As Double
        Get
            Return m_I3_4_4_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_4_4_Third <> value Then
                m_I3_4_4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_4_Third"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_4_Fourth() As Double
        Get
            Return m_I3_4_4_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_4_Fourth <> value Then
                m_I3_4_4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_4_Fourth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_4_Fifth() As Double
        Get
            Return m_I3_4_4_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_4_Fifth <> value Then
                m_I3_4_4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_4_Fifth"))

                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_4_4_Sixth() As Double
        Get
            Return m_I3_4_4_Sixth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_4_Sixth <> value Then
                m_I3_4_4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("I3_4_4_Sixth"))

                If Not IsBusyInCalculating Then
                    ' After this returns the setter has no further step. Changed stays True until
                    ' False is written to the Changed property, regardless of how many later
                    ' writes change values.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the only way to set m_Changed back to False. Unlike the value properties, this
    ''' setter has no equality check, raises no PropertyChanged and never calls ReCalculate. A bound
    ''' screen is not told when the flag changes.
    ''' </summary>
    Public Property Changed() As Boolean
        Get
            ' This reads True once any value setter shown here has stored a different value since
            ' Changed was last set to False, or if True was written directly. Writes that match
            ' the stored value leave the reading untouched.
            Return m_Changed
        End Get
        Set(ByVal value As Boolean)
            ' Writing False here clears the mark left by any earlier field change. The next real
            ' change to any value property sets it to True again.
            m_Changed = value
        End Set
    End Property

End Class
