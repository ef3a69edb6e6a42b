Partial Public Class clsPartI31
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Every entry in this class follows one pattern: ignore an equal value, store it, mark the
    ''' data modified, notify bindings, then recalculate unless IsBusyInCalculating is True. Names
    ''' run by row (I3_1 to I3_4) and column (Fourth, Fifth, Sixth). A new entry should copy the
    ''' full setter, or the modified flag, the screen refresh or the totals will not follow its
    ''' changes.
    ''' </summary>
    Public Property I3_2_5_Fourth() As Double
        Get
            ' The getter hands back the stored Double exactly as it was last assigned, fractions
            ' included, and does no rounding or calculation of its own. For example, after
            ' assigning 1234.6 a read returns 1234.6, not 1235. It also returns a value that was
            ' stored while IsBusyInCalculating was True, even though that assignment started no
            ' ReCalculate of its own.
            Return m_I3_2_5_Fourth
        End Get

        Set(ByVal value As Double)
            ' Assigning the value the entry already holds does nothing: the flag is not set, no
            ' event is raised and nothing is recalculated. The test is exact, so a value that
            ' differs only by rounding counts as a change. For example, 0.1 + 0.2 gives
            ' 0.30000000000000004, which is not equal to 0.3. NaN never equals itself, so
            ' assigning NaN again always passes this test and recalculates every time.
            If m_I3_2_5_Fourth <> value Then
                ' The field is stored before anything is announced, so handlers and ReCalculate
                ' read the new value through the getter.
                m_I3_2_5_Fourth = value
                ' This is set ahead of the event so that a handler which checks Changed already
                ' sees True. If a handler or ReCalculate throws, the value and the flag stay
                ' changed while the later steps are skipped.
                m_Changed = True
                ' The name string must match the property name exactly. Windows Forms binding
                ' looks the property up by this name, so renaming the property without changing
                ' the string leaves the screen stale. Handlers run synchronously, before the
                ' setter goes on to recalculate.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_5_Fourth"))
                ' When a calculation is already running, the new value is still stored, flagged
                ' and announced, but no nested ReCalculate starts here. This stops a setter
                ' reached from inside a calculation from re-entering it.
                If IsBusyInCalculating = False Then
                    ' ReCalculate runs inside the setter, so loading many entries one after
                    ' another costs one full recalculation per changed entry. This cost is avoided
                    ' only when IsBusyInCalculating is True.
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' While the backing field holds 0, assigning 0 fails the inequality test, so nothing happens:
    ''' Changed stays as it was, no PropertyChanged is raised and ReCalculate does not run. Loading
    ''' a zero into an entry that already holds zero therefore does not mark the data as modified.
    ''' Only values that really differ take the full path through the setter.
    ''' </summary>
    Public Property I3_2_6_Fourth() As Double
        Get
            Return m_I3_2_6_Fourth
        End Get

        Set(ByVal value As Double)
            ' Under IEEE comparison, -0.0 and 0.0 are equal. Assigning a negative zero to an entry
            ' that holds 0 therefore counts as no change, and the field keeps the value it already
            ' had. Positive and negative infinity each equal themselves, so assigning the same
            ' infinity twice is ignored the second time. Only NaN behaves differently.
            If m_I3_2_6_Fourth <> value Then
                ' Only this backing field is written. The same row in the Fifth and Sixth columns
                ' is not touched, so each column of a row has to be assigned through its own
                ' property. Any link between columns can only come from ReCalculate, never from
                ' this setter.
                m_I3_2_6_Fourth = value
                m_Changed = True
                ' A new PropertyChangedEventArgs is built on each real change. If no handler is
                ' attached, RaiseEvent does nothing and the setter goes straight on to the
                ' IsBusyInCalculating check. Attached handlers run one after another on the
                ' assigning thread, in the order they subscribed.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_6_Fourth"))
                ' IsBusyInCalculating is read only after the PropertyChanged handlers have
                ' returned. A handler that changes the flag therefore decides whether this same
                ' assignment recalculates. For example, a handler that sets it to True stops the
                ' ReCalculate below, even though the value has already been stored and announced.
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Positive infinity equals itself, unlike NaN. Assigning Double.PositiveInfinity twice
    ''' therefore recalculates only once, and the second assignment is ignored. Switching from
    ''' PositiveInfinity to a finite number, or the other way, is a real change and takes the full
    ''' path.
    ''' </summary>
    Public Property I3_2_7_Fourth() As Double
        Get
            Return m_I3_2_7_Fourth
        End Get

        Set(ByVal value As Double)
            ' The test reads the backing field, not the getter, so no code runs before the
            ' comparison. When the value is equal, the object is left exactly as it was, with no
            ' flag, event or calculation.
            If m_I3_2_7_Fourth <> value Then
                m_I3_2_7_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_7_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' In every column here the I3_3 rows run from I3_3_1 to I3_3_9. Only I3_3_2 and I3_3_3 add
    ''' anything to the common setter. I3_3_1, like I3_3_4 to I3_3_9, follows the plain pattern with
    ''' no row notice.
    ''' </summary>
    Public Property I3_3_1_Fourth() As Double
        Get
            Return m_I3_3_1_Fourth
        End Get

        Set(ByVal value As Double)
            ' No range check is made. Negative amounts and very large ones such as 1E+300 are
            ' stored as given and reach ReCalculate unchanged. Any limit on what an entry may hold
            ' has to be enforced by the caller or inside ReCalculate, not here.
            If m_I3_3_1_Fourth <> value Then
                m_I3_3_1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_1_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' This entry has an extra notice at the end of its setter. The notice sits inside the
    ''' inequality test, so assigning the value the entry already holds raises neither
    ''' PropertyChanged nor EduCessCenvatUtilizedRowChanged. Only a real change reaches it.
    ''' </summary>
    Public Property I3_3_2_Fourth() As Double
        Get
            Return m_I3_3_2_Fourth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_2_Fourth <> value Then
                m_I3_3_2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
                ' This notice sits after ReCalculate and outside the IsBusyInCalculating check. It
                ' therefore fires on every real change of this entry, even while a calculation is
                ' running. When this setter does recalculate, listeners to
                ' EduCessCenvatUtilizedRowChanged already see the updated totals. Only the I3_3_2
                ' entries raise it.
                RaiseEvent EduCessCenvatUtilizedRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    ''' <summary>
    ''' This entry raises SHECessCenvatUtilizedRowChanged, while I3_3_2 raises
    ''' EduCessCenvatUtilizedRowChanged. No single assignment raises both notices. A listener that
    ''' needs to react to both rows must subscribe to both events.
    ''' </summary>
    Public Property I3_3_3_Fourth() As Double
        Get
            Return m_I3_3_3_Fourth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_3_Fourth <> value Then
                m_I3_3_3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
                ' This has the same placement as the EduCessCenvatUtilizedRowChanged notice. It is
                ' raised after any recalculation and regardless of IsBusyInCalculating. Only the
                ' I3_3_3 entries raise SHECessCenvatUtilizedRowChanged, so a
                ' new entry that feeds those rows needs its own RaiseEvent.
                RaiseEvent SHECessCenvatUtilizedRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    ''' <summary>
    ''' From I3_3_4 on, the setters go back to the plain pattern with no row notice. A listener that
    ''' handles only the two row events is not called when this entry changes. To follow it, a
    ''' listener has to watch PropertyChanged for the name "I3_3_4_Fourth".
    ''' </summary>
    Public Property I3_3_4_Fourth() As Double
        Get
            Return m_I3_3_4_Fourth
        End Get

        Set(ByVal value As Double)
            ' If ReCalculate throws, the exception leaves the setter after the field, Changed and
            ' PropertyChanged have all been updated. Assigning the same value again does not retry
            ' the calculation, because the inequality test now finds them equal. Only a different
            ' value, or a direct ReCalculate, runs it again.
            If m_I3_3_4_Fourth <> value Then
                m_I3_3_4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_4_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_5_Fourth() As Double
        Get
            Return m_I3_3_5_Fourth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_5_Fourth <> value Then
                m_I3_3_5_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_5_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' A PropertyChanged handler that assigns another entry of this object runs that entry's whole
    ''' setter, including its own ReCalculate unless IsBusyInCalculating is True. This all happens
    ''' before the present setter reaches its own ReCalculate. One edit can therefore lead to two or
    ''' more calculations in a row.
    ''' </summary>
    Public Property I3_3_6_Fourth() As Double
        Get
            Return m_I3_3_6_Fourth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_6_Fourth <> value Then
                m_I3_3_6_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_6_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' A handler that gives this same entry a different value re-enters the setter. The inner call
    ''' stores the value and recalculates first. The outer call then goes on to its own ReCalculate,
    ''' and that calculation reads whatever the field holds by then, which is the inner value, not
    ''' the one the outer call was given.
    ''' </summary>
    Public Property I3_3_7_Fourth() As Double
        Get
            Return m_I3_3_7_Fourth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_7_Fourth <> value Then
                m_I3_3_7_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_7_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' All entries share the single m_Changed flag. The flag cannot tell which entry changed or how
    ''' many did. It only records that at least one real change has happened since it was last set
    ''' to False through Changed.
    ''' </summary>
    Public Property I3_3_8_Fourth() As Double
        Get
            Return m_I3_3_8_Fourth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_8_Fourth <> value Then
                m_I3_3_8_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_8_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Even tiny fractional differences count. Going from 100 to 100.000001 passes the test, sets
    ''' Changed and recalculates, even though both values give the same whole-number text when
    ''' formatted with "F0".
    ''' </summary>
    Public Property I3_3_9_Fourth() As Double
        Get
            Return m_I3_3_9_Fourth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_9_Fourth <> value Then
                m_I3_3_9_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_9_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' I3_4 closes each column shown here and has no sub-row number. Its setter follows the plain
    ''' pattern: compare, store, flag, notify, then recalculate unless a calculation is already
    ''' running.
    ''' </summary>
    Public Property I3_4_Fourth() As Double
        Get
            Return m_I3_4_Fourth
        End Get

        Set(ByVal value As Double)
            If m_I3_4_Fourth <> value Then
                m_I3_4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' The fifth column keeps the same setter rules as the fourth. Only its I3_3_2 and I3_3_3
    ''' entries add a row-changed notice.
    ''' </summary>
    Public Property I3_1_Fifth() As Double
        Get
            ' Reading never starts a calculation. A read made while ReCalculate is running simply
            ' returns the latest stored value, including one assigned by the calculation itself.
            Return m_I3_1_Fifth
        End Get

        Set(ByVal value As Double)
            ' Under Option Strict, comparing two Doubles with <> is a plain numeric comparison
            ' with no conversion or rounding first. Any difference at all, however small, is
            ' treated as a change.
            If m_I3_1_Fifth <> value Then
                m_I3_1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' In every column shown, the I3_2 entries use only the plain pattern. None of the I3_2 rows
    ''' raises a row-changed notice, so PropertyChanged is the only way for a listener to hear about
    ''' a change to them.
    ''' </summary>
    Public Property I3_2_1_Fifth() As Double
        Get
            Return m_I3_2_1_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_1_Fifth <> value Then
                m_I3_2_1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_1_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_2_2_Fifth() As Double
        Get
            Return m_I3_2_2_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_2_Fifth <> value Then
                m_I3_2_2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_2_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Setting an entry back to an earlier value is still a real change. Going from 5 to 7 and then
    ''' back to 5 gives two PropertyChanged notices and, outside a calculation, two full ReCalculate
    ''' runs, not zero.
    ''' </summary>
    Public Property I3_2_3_Fifth() As Double
        Get
            Return m_I3_2_3_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_3_Fifth <> value Then
                m_I3_2_3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_3_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' The string passed in the event is the only thing linking this setter to a binding. The name
    ''' of the backing field is never announced, so renaming the field has no effect on the screen,
    ''' but renaming the property does.
    ''' </summary>
    Public Property I3_2_4_Fifth() As Double
        Get
            Return m_I3_2_4_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_4_Fifth <> value Then
                m_I3_2_4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_4_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_2_5_Fifth() As Double
        Get
            Return m_I3_2_5_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_5_Fifth <> value Then
                m_I3_2_5_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_5_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_2_6_Fifth() As Double
        Get
            Return m_I3_2_6_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_6_Fifth <> value Then
                m_I3_2_6_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_6_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Here I3_2_7 is the lowest I3_2 row that also has First, Second and Third entries, so this
    ''' row appears in all six columns. Its Fifth entry behaves just like the others in the column.
    ''' </summary>
    Public Property I3_2_7_Fifth() As Double
        Get
            Return m_I3_2_7_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_7_Fifth <> value Then
                m_I3_2_7_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_7_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_3_1_Fifth() As Double
        Get
            Return m_I3_3_1_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_1_Fifth <> value Then
                m_I3_3_1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_1_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' The notice is sent with Me as sender and an empty EventArgs. A listener therefore cannot
    ''' tell which of the six columns of I3_3_2 changed, or what the new value is. It has to read
    ''' back the I3_3_2 entries it needs.
    ''' </summary>
    Public Property I3_3_2_Fifth() As Double
        Get
            Return m_I3_3_2_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_2_Fifth <> value Then
                m_I3_3_2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
                ' This is raised after any recalculation and even while IsBusyInCalculating is
                ' True, the same as in the fourth column.
                RaiseEvent EduCessCenvatUtilizedRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    ''' <summary>
    ''' Because this notice is raised even when IsBusyInCalculating is True, an assignment made from
    ''' inside a running calculation calls its listeners before that calculation has returned.
    ''' Anything a listener reads at that point may still be in the middle of being updated.
    ''' </summary>
    Public Property I3_3_3_Fifth() As Double
        Get
            Return m_I3_3_3_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_3_Fifth <> value Then
                m_I3_3_3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
                ' This is raised after any recalculation and even while IsBusyInCalculating is
                ' True, the same as in the fourth column.
                RaiseEvent SHECessCenvatUtilizedRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Fifth entry of I3_3_4 has no row notice. Changing it raises PropertyChanged and runs
    ''' ReCalculate, but listeners of EduCessCenvatUtilizedRowChanged and
    ''' SHECessCenvatUtilizedRowChanged are not called.
    ''' </summary>
    Public Property I3_3_4_Fifth() As Double
        Get
            Return m_I3_3_4_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_4_Fifth <> value Then
                m_I3_3_4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_4_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_3_5_Fifth() As Double
        Get
            Return m_I3_3_5_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_5_Fifth <> value Then
                m_I3_3_5_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_5_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_3_6_Fifth() As Double
        Get
            Return m_I3_3_6_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_6_Fifth <> value Then
                m_I3_3_6_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_6_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each real change allocates one new PropertyChangedEventArgs. Repeated equal assignments
    ''' allocate nothing, because the whole body is skipped once the test fails.
    ''' </summary>
    Public Property I3_3_7_Fifth() As Double
        Get
            Return m_I3_3_7_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_7_Fifth <> value Then
                m_I3_3_7_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_7_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_8_Fifth() As Double
        Get
            Return m_I3_3_8_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_8_Fifth <> value Then
                m_I3_3_8_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_8_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' I3_3_9 is the last I3_3 row in every column here. A new I3_3 row would need its own backing
    ''' field, its own property and an exact name string, and ReCalculate would have to read it
    ''' before it affected any result.
    ''' </summary>
    Public Property I3_3_9_Fifth() As Double
        Get
            Return m_I3_3_9_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_9_Fifth <> value Then
                m_I3_3_9_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_9_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Fifth column ends with I3_4, just like the Fourth. Every column shown here closes with
    ''' an I3_4 entry that uses the plain setter.
    ''' </summary>
    Public Property I3_4_Fifth() As Double
        Get
            Return m_I3_4_Fifth
        End Get

        Set(ByVal value As Double)
            If m_I3_4_Fifth <> value Then
                m_I3_4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Fifth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' The sixth column keeps the same setter rules as the fourth. Only its I3_3_2 and I3_3_3
    ''' entries add a row-changed notice.
    ''' </summary>
    Public Property I3_1_Sixth() As Double
        Get
            ' The Sixth column repeats the Fifth entry for entry: I3_1, I3_2_1 to I3_2_7, I3_3_1
            ' to I3_3_9 and I3_4, 18 members in all. It also keeps the two row notices on I3_3_2
            ' and I3_3_3.
            Return m_I3_1_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_1_Sixth <> value Then
                m_I3_1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_2_1_Sixth() As Double
        Get
            Return m_I3_2_1_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_1_Sixth <> value Then
                m_I3_2_1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_1_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_2_2_Sixth() As Double
        Get
            Return m_I3_2_2_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_2_Sixth <> value Then
                m_I3_2_2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_2_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_2_3_Sixth() As Double
        Get
            Return m_I3_2_3_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_3_Sixth <> value Then
                m_I3_2_3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_3_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_2_4_Sixth() As Double
        Get
            Return m_I3_2_4_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_4_Sixth <> value Then
                m_I3_2_4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_4_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' A value assigned while IsBusyInCalculating is True is stored, flagged and announced. It only
    ''' affects calculated results when some later ReCalculate runs, because this setter neither
    ''' calls one nor schedules one for that assignment.
    ''' </summary>
    Public Property I3_2_5_Sixth() As Double
        Get
            Return m_I3_2_5_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_5_Sixth <> value Then
                m_I3_2_5_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_5_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_2_6_Sixth() As Double
        Get
            Return m_I3_2_6_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_6_Sixth <> value Then
                m_I3_2_6_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_6_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_2_7_Sixth() As Double
        Get
            Return m_I3_2_7_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_2_7_Sixth <> value Then
                m_I3_2_7_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_7_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property I3_3_1_Sixth() As Double
        Get
            Return m_I3_3_1_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_1_Sixth <> value Then
                m_I3_3_1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_1_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' The notice comes after ReCalculate. If ReCalculate throws, this notice is skipped even
    ''' though PropertyChanged for the entry has already gone out. Listeners of the row event then
    ''' miss that change.
    ''' </summary>
    Public Property I3_3_2_Sixth() As Double
        Get
            Return m_I3_3_2_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_2_Sixth <> value Then
                m_I3_3_2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
                ' This is raised after any recalculation and even while IsBusyInCalculating is
                ' True, the same as in the fourth column.
                RaiseEvent EduCessCenvatUtilizedRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    ''' <summary>
    ''' If a handler of SHECessCenvatUtilizedRowChanged throws, the exception leaves the setter
    ''' after the value, the flag, PropertyChanged and any recalculation have all taken effect.
    ''' Handlers subscribed after the failing one are not called for this change.
    ''' </summary>
    Public Property I3_3_3_Sixth() As Double
        Get
            Return m_I3_3_3_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_3_Sixth <> value Then
                m_I3_3_3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
                ' This is raised after any recalculation and even while IsBusyInCalculating is
                ' True, the same as in the fourth column.
                RaiseEvent SHECessCenvatUtilizedRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    Public Property I3_3_4_Sixth() As Double
        Get
            Return m_I3_3_4_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_4_Sixth <> value Then
                m_I3_3_4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_4_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_5_Sixth() As Double
        Get
            Return m_I3_3_5_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_5_Sixth <> value Then
                m_I3_3_5_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_5_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_6_Sixth() As Double
        Get
            Return m_I3_3_6_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_6_Sixth <> value Then
                m_I3_3_6_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_6_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_7_Sixth() As Double
        Get
            Return m_I3_3_7_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_7_Sixth <> value Then
                m_I3_3_7_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_7_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_8_Sixth() As Double
        Get
            Return m_I3_3_8_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_8_Sixth <> value Then
                m_I3_3_8_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_8_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_9_Sixth() As Double
        Get
            Return m_I3_3_9_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_3_9_Sixth <> value Then
                m_I3_3_9_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_9_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_4_Sixth() As Double
        Get
            Return m_I3_4_Sixth
        End Get

        Set(ByVal value As Double)
            If m_I3_4_Sixth <> value Then
                m_I3_4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Sixth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' In the First, Second and Third columns here, each column holds I3_2_7, I3_3_1 to I3_3_9 and
    ''' I3_4, eleven members per column. All of them use the same setter rules as the Fourth to
    ''' Sixth columns.
    ''' </summary>
    Public Property I3_2_7_First() As Double
        Get
            Return m_I3_2_7_First
        End Get

        Set(ByVal value As Double)
            If m_I3_2_7_First <> value Then
                m_I3_2_7_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_7_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_1_First() As Double
        Get
            Return m_I3_3_1_First
        End Get

        Set(ByVal value As Double)
            If m_I3_3_1_First <> value Then
                m_I3_3_1_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_1_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' The First column also carries the education cess notice on I3_3_2. Every column shown
    ''' therefore raises EduCessCenvatUtilizedRowChanged for this row.
    ''' </summary>
    Public Property I3_3_2_First() As Double
        Get
            Return m_I3_3_2_First
        End Get

        Set(ByVal value As Double)
            If m_I3_3_2_First <> value Then
                m_I3_3_2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
                ' This is raised once per real change, after ReCalculate if it ran. For example,
                ' assigning 10, 20 and 30 in turn raises it three times, while assigning 10 twice
                ' raises it once.
                RaiseEvent EduCessCenvatUtilizedRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    Public Property I3_3_3_First() As Double
        Get
            Return m_I3_3_3_First
        End Get

        Set(ByVal value As Double)
            If m_I3_3_3_First <> value Then
                m_I3_3_3_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
                ' This sits outside the IsBusyInCalculating check. A calculation that itself
                ' assigns a new value to I3_3_3_First therefore raises this notice from inside
                ' that calculation.
                RaiseEvent SHECessCenvatUtilizedRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    Public Property I3_3_4_First() As Double
        Get
            Return m_I3_3_4_First
        End Get

        Set(ByVal value As Double)
            If m_I3_3_4_First <> value Then
                m_I3_3_4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_4_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_5_First() As Double
        Get
            Return m_I3_3_5_First
        End Get

        Set(ByVal value As Double)
            If m_I3_3_5_First <> value Then
                m_I3_3_5_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_5_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_6_First() As Double
        Get
            Return m_I3_3_6_First
        End Get

        Set(ByVal value As Double)
            If m_I3_3_6_First <> value Then
                m_I3_3_6_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_6_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_7_First() As Double
        Get
            Return m_I3_3_7_First
        End Get

        Set(ByVal value As Double)
            If m_I3_3_7_First <> value Then
                m_I3_3_7_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_7_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_8_First() As Double
        Get
            Return m_I3_3_8_First
        End Get

        Set(ByVal value As Double)
            If m_I3_3_8_First <> value Then
                m_I3_3_8_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_8_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_9_First() As Double
        Get
            Return m_I3_3_9_First
        End Get

        Set(ByVal value As Double)
            If m_I3_3_9_First <> value Then
                m_I3_3_9_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_9_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_4_First() As Double
        Get
            Return m_I3_4_First
        End Get

        Set(ByVal value As Double)
            If m_I3_4_First <> value Then
                m_I3_4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Second column mirrors the First member for member, including the row notices on I3_3_2
    ''' and I3_3_3 and the plain pattern everywhere else.
    ''' </summary>
    Public Property I3_2_7_Second() As Double
        Get
            Return m_I3_2_7_Second
        End Get

        Set(ByVal value As Double)
            If m_I3_2_7_Second <> value Then
                m_I3_2_7_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_7_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_1_Second() As Double
        Get
            Return m_I3_3_1_Second
        End Get

        Set(ByVal value As Double)
            If m_I3_3_1_Second <> value Then
                m_I3_3_1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_1_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_2_Second() As Double
        Get
            Return m_I3_3_2_Second
        End Get

        Set(ByVal value As Double)
            If m_I3_3_2_Second <> value Then
                m_I3_3_2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
                ' Handlers of this notice run synchronously on the assigning thread. A slow
                ' handler delays the return from this setter, and so also the code that assigned
                ' the value, such as a binding that is pushing an edit.
                RaiseEvent EduCessCenvatUtilizedRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    Public Property I3_3_3_Second() As Double
        Get
            Return m_I3_3_3_Second
        End Get

        Set(ByVal value As Double)
            If m_I3_3_3_Second <> value Then
                m_I3_3_3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
                ' Subscribers run in the order they subscribed. The event gives them nothing
                ' beyond the sender, so each one reads I3_3_3_Second and the other I3_3_3 entries
                ' it needs for itself.
                RaiseEvent SHECessCenvatUtilizedRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    Public Property I3_3_4_Second() As Double
        Get
            Return m_I3_3_4_Second
        End Get

        Set(ByVal value As Double)
            If m_I3_3_4_Second <> value Then
                m_I3_3_4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_4_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_5_Second() As Double
        Get
            Return m_I3_3_5_Second
        End Get

        Set(ByVal value As Double)
            If m_I3_3_5_Second <> value Then
                m_I3_3_5_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_5_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_6_Second() As Double
        Get
            Return m_I3_3_6_Second
        End Get

        Set(ByVal value As Double)
            If m_I3_3_6_Second <> value Then
                m_I3_3_6_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_6_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_7_Second() As Double
        Get
            Return m_I3_3_7_Second
        End Get

        Set(ByVal value As Double)
            If m_I3_3_7_Second <> value Then
                m_I3_3_7_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_7_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_8_Second() As Double
        Get
            Return m_I3_3_8_Second
        End Get

        Set(ByVal value As Double)
            If m_I3_3_8_Second <> value Then
                m_I3_3_8_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_8_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_9_Second() As Double
        Get
            Return m_I3_3_9_Second
        End Get

        Set(ByVal value As Double)
            If m_I3_3_9_Second <> value Then
                m_I3_3_9_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_9_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_4_Second() As Double
        Get
            Return m_I3_4_Second
        End Get

        Set(ByVal value As Double)
            If m_I3_4_Second <> value Then
                m_I3_4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_2_7_Third() As Double
        Get
            Return m_I3_2_7_Third
        End Get

        Set(ByVal value As Double)
            If m_I3_2_7_Third <> value Then
                m_I3_2_7_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_7_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_1_Third() As Double
        Get
            Return m_I3_3_1_Third
        End Get

        Set(ByVal value As Double)
            If m_I3_3_1_Third <> value Then
                m_I3_3_1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_1_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' With six columns, row I3_3_2 has six setters that raise EduCessCenvatUtilizedRowChanged.
    ''' When all six entries of the row get new values, a listener is called six times, once after
    ''' each assignment, even when IsBusyInCalculating is True.
    ''' </summary>
    Public Property I3_3_2_Third() As Double
        Get
            Return m_I3_3_2_Third
        End Get

        Set(ByVal value As Double)
            If m_I3_3_2_Third <> value Then
                m_I3_3_2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
                RaiseEvent EduCessCenvatUtilizedRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    ''' <summary>
    ''' Likewise, row I3_3_3 has six setters that raise SHECessCenvatUtilizedRowChanged. Filling the
    ''' whole row with new values calls each listener up to six times.
    ''' </summary>
    Public Property I3_3_3_Third() As Double
        Get
            Return m_I3_3_3_Third
        End Get

        Set(ByVal value As Double)
            If m_I3_3_3_Third <> value Then
                m_I3_3_3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
                RaiseEvent SHECessCenvatUtilizedRowChanged(Me, New EventArgs())
            End If
        End Set
    End Property
    Public Property I3_3_4_Third() As Double
        Get
            Return m_I3_3_4_Third
        End Get

        Set(ByVal value As Double)
            If m_I3_3_4_Third <> value Then
                m_I3_3_4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_4_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_5_Third() As Double
        Get
            Return m_I3_3_5_Third
        End Get

        Set(ByVal value As Double)
            If m_I3_3_5_Third <> value Then
                m_I3_3_5_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_5_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_6_Third() As Double
        Get
            Return m_I3_3_6_Third
        End Get

        Set(ByVal value As Double)
            If m_I3_3_6_Third <> value Then
                m_I3_3_6_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_6_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_7_Third() As Double
        Get
            Return m_I3_3_7_Third
        End Get

        Set(ByVal value As Double)
            If m_I3_3_7_Third <> value Then
                m_I3_3_7_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_7_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_8_Third() As Double
        Get
            Return m_I3_3_8_Third
        End Get

        Set(ByVal value As Double)
            If m_I3_3_8_Third <> value Then
                m_I3_3_8_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_8_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_3_9_Third() As Double
        Get
            Return m_I3_3_9_Third
        End Get

        Set(ByVal value As Double)
            If m_I3_3_9_Third <> value Then
                m_I3_3_9_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_9_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property I3_4_Third() As Double
        Get
            Return m_I3_4_Third
        End Get

        Set(ByVal value As Double)
            If m_I3_4_Third <> value Then
                m_I3_4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is the only String entry here. Its setter compares, stores, marks Changed and notifies
    ''' bindings, but it never calls ReCalculate. Editing this text therefore never starts a
    ''' calculation.
    ''' </summary>
    Public Property OtherCreditUtilizedDetails() As String
        Get
            Return m_OtherCreditUtilizedDetails
        End Get

        Set(ByVal value As String)
            ' VB string comparison treats Nothing and the empty string as equal. Changing Nothing
            ' to an empty string, or back again, is ignored: the field keeps what it held, Changed
            ' is not set and no notice is raised.
            If m_OtherCreditUtilizedDetails <> value Then
                m_OtherCreditUtilizedDetails = value
                ' Text edits mark the data as modified through the same shared flag as the amount
                ' entries. Changed therefore cannot tell a text edit from an amount edit.
                m_Changed = True
                ' Nothing follows this notice, so no IsBusyInCalculating check is needed. A
                ' handler that throws here leaves the new text stored and Changed already True.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("OtherCreditUtilizedDetails"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Service tax paid by CENVAT credit in the paid section (D2 + G2), checked in Validate against I 3.1.3.1 + I 3.1.3.8.
    ''' </summary>
    Public Property PaidSectionCenvatCreditServiceTaxTotal() As clsReturnRow
        Get
            ' The getter returns the field as stored, with nothing computed or checked. It returns
            ' Nothing until the return screen assigns a row.
            Return m_PaidSectionCenvatCreditServiceTaxTotal
        End Get

        Set(ByVal value As clsReturnRow)
            ' These three row properties have no equality test. Assigning the same row again, or
            ' Nothing, still stores it and raises PropertyChanged every time. They never set
            ' Changed and never call ReCalculate, so linking rows from the return screen neither
            ' marks the data as modified nor starts a calculation.
            m_PaidSectionCenvatCreditServiceTaxTotal = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("PaidSectionCenvatCreditServiceTaxTotal"))
        End Set
    End Property

    ''' <summary>
    ''' Education cess paid by CENVAT credit in the paid section, set by the return screen.
    ''' </summary>
    Public Property PaidSectionCenvatCreditEduCessTotal() As clsReturnRow
        Get
            Return m_PaidSectionCenvatCreditEduCessTotal
        End Get

        Set(ByVal value As clsReturnRow)
            ' This follows the same rules as the service tax row: it is stored without comparison,
            ' not counted in Changed, and no recalculation follows.
            m_PaidSectionCenvatCreditEduCessTotal = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("PaidSectionCenvatCreditEduCessTotal"))
        End Set
    End Property

    ''' <summary>
    ''' SHE cess paid by CENVAT credit in the paid section, set by the return screen.
    ''' </summary>
    Public Property PaidSectionCenvatCreditSHECessTotal() As clsReturnRow
        Get
            Return m_PaidSectionCenvatCreditSHECessTotal
        End Get

        Set(ByVal value As clsReturnRow)
            ' The SHE cess row follows the same rules as the other two rows. Assigning a different
            ' row raises PropertyChanged once for the property itself. Later changes inside that
            ' row object raise nothing from this class.
            m_PaidSectionCenvatCreditSHECessTotal = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("PaidSectionCenvatCreditSHECessTotal"))
        End Set
    End Property

    ''' <summary>
    ''' Changed stays True after any real change to any entry, even when a value is later set back.
    ''' Only the difference from the current value is tested, so 5 to 7 and back to 5 still leaves
    ''' Changed True.
    ''' </summary>
    Public Property Changed() As Boolean
        Get
            ' This reads the flag that the amount setters and the text setter here set to True.
            ' The three row properties never touch it.
            Return m_Changed
        End Get

        Set(ByVal value As Boolean)
            ' This assigns without comparing and raises neither PropertyChanged nor a
            ' recalculation, so a control bound to Changed is not refreshed. It is the only place
            ' shown that can clear the flag.
            m_Changed = value
        End Set
    End Property

End Class
