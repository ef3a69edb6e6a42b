' Exposes a set of Double values on clsPartD as bindable properties, named by a prefix such as D6
' or DA3 and a suffix such as Fourth or Total. Every setter here runs the same sequence: it
' ignores a value equal to the stored one; otherwise it writes the backing field, sets m_Changed,
' raises PropertyChanged with the property's own name, and then calls ReCalculate unless
' IsBusyInCalculating is true. The dirty flag and the busy flag are shared by all of these
' properties. D1_Total and D2_Total also raise CashPaymentRowChanged and STCenvatCreditChanged as
' a last step.
Imports System.ComponentModel

Partial Public Class clsPartD
    Implements INotifyPropertyChanged

#Region "Properties"
    ''' <summary>
    ''' The getter returns the backing field with no computation, so reading never starts
    ''' ReCalculate or raises an event. For example, setting D6_Fourth from 0 to 5 makes the test
    ''' below true, stores 5, sets m_Changed, raises PropertyChanged("D6_Fourth") and recalculates
    ''' when the busy flag is false. Setting 5 again leaves the object untouched.
    ''' </summary>
    Public Property D6_Fourth() As Double
        Get
            Return m_D6_Fourth
        End Get
        Set(ByVal value As Double)
            ' This guard keeps a bound control that writes back the value it just displayed from
            ' raising the event and recalculating again, which would otherwise repeat on each
            ' write.
            If Not m_D6_Fourth = value Then
                m_D6_Fourth = value
                ' None of these setters clears m_Changed. Once any value differs from what was
                ' stored, the flag stays True until other code resets it.
                m_Changed = True
                ' Binding listeners match on this name, so the literal must equal the property
                ' name exactly. If the property is renamed without changing the literal, bound
                ' views keep showing the old value.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D6_Fourth"))
                ' PropertyChanged is raised before ReCalculate, so handlers read this property's
                ' new value while results derived from it still hold their previous values.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The comparison uses exact Double equality. A value computed as 0.1 + 0.2 is
    ''' 0.30000000000000004, which does not equal 0.3. Writing one after the other therefore counts
    ''' as a change and runs the full sequence.
    ''' </summary>
    Public Property D7_Fourth() As Double
        Get
            Return m_D7_Fourth
        End Get
        Set(ByVal value As Double)
            ' NaN = NaN evaluates to False in .NET, so Not gives True. Each assignment of
            ' Double.NaN then rewrites the field, raises the event and recalculates, even when the
            ' field already holds NaN.
            If Not m_D7_Fourth = value Then
                m_D7_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D7_Fourth"))
                ' When IsBusyInCalculating is True, the value is still stored and announced, but
                ' this setter starts no recalculation. A write made under that flag therefore does
                ' not re-enter ReCalculate from here.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Assigned values are not range-checked. Negative numbers and infinities are stored as given,
    ''' and PositiveInfinity = PositiveInfinity is True, so writing infinity twice changes nothing
    ''' the second time.
    ''' </summary>
    Public Property D8_Fourth() As Double
        Get
            Return m_D8_Fourth
        End Get
        Set(ByVal value As Double)
            ' 0.0 and -0.0 compare equal. Assigning -0.0 over 0.0 is treated as no change, and the
            ' field keeps the sign it already had.
            If Not m_D8_Fourth = value Then
                m_D8_Fourth = value
                m_Changed = True
                ' If a PropertyChanged handler throws, the exception leaves the setter before
                ' ReCalculate runs. The field then holds the new value and m_Changed is True, but
                ' no recalculation has happened.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D8_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Fifth-suffixed properties use the same four steps. The field named in the comparison and
    ''' in the assignment must be the same one the getter returns, or the getter will report a value
    ''' the setter never wrote.
    ''' </summary>
    Public Property D1_Fifth() As Double
        Get
            Return m_D1_Fifth
        End Get
        Set(ByVal value As Double)
            ' Example: D1_Fifth holds 12.5 and receives 12.5 from a reload. The test is false, so
            ' no event fires and m_Changed is not set by this write.
            If Not m_D1_Fifth = value Then
                m_D1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_Fifth"))
                ' ReCalculate runs after m_Changed is set and the event has been raised. Any
                ' property writes that ReCalculate performs go through their own setters with the
                ' same guard.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D2_Fifth() As Double
        Get
            Return m_D2_Fifth
        End Get
        Set(ByVal value As Double)
            ' Raising an event that has no subscribers does nothing in Visual Basic, so no null
            ' check is needed before these RaiseEvent statements.
            If Not m_D2_Fifth = value Then
                m_D2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D2_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D3_Fifth() As Double
        Get
            Return m_D3_Fifth
        End Get
        Set(ByVal value As Double)
            ' The value is assigned before m_Changed and the event, so a handler reading D3_Fifth
            ' sees the new number rather than the old one.
            If Not m_D3_Fifth = value Then
                m_D3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D3_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D4_Fifth() As Double
        Get
            Return m_D4_Fifth
        End Get
        Set(ByVal value As Double)
            ' Writing the same value repeatedly is cheap: after the first write, only this
            ' comparison runs.
            If Not m_D4_Fifth = value Then
                m_D4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D4_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D5_Fifth() As Double
        Get
            Return m_D5_Fifth
        End Get
        Set(ByVal value As Double)
            ' A sequence of writes such as D5_Fifth = 1, then 2, then 1 runs the whole sequence
            ' three times. No step here merges writes, so each distinct value causes its own
            ' recalculation when the busy flag is false.
            If Not m_D5_Fifth = value Then
                m_D5_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D5_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D6_Fifth() As Double
        Get
            Return m_D6_Fifth
        End Get
        Set(ByVal value As Double)
            ' IsBusyInCalculating is read fresh on each write. Its value at the moment of
            ' assignment decides whether this setter recalculates.
            If Not m_D6_Fifth = value Then
                m_D6_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D6_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D7_Fifth() As Double
        Get
            Return m_D7_Fifth
        End Get
        Set(ByVal value As Double)
            ' The event carries Me as its sender, so one handler attached to several instances can
            ' tell which object changed by checking the sender.
            If Not m_D7_Fifth = value Then
                m_D7_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D7_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D8_Fifth() As Double
        Get
            Return m_D8_Fifth
        End Get
        Set(ByVal value As Double)
            ' D8_Fifth follows the same path. Its literal "D8_Fifth" is what listeners use to
            ' refresh only this value.
            If Not m_D8_Fifth = value Then
                m_D8_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D8_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Sixth-suffixed properties repeat the pattern. Example: D1_Sixth goes from 3 to 4 with
    ''' the busy flag set, so the field becomes 4, m_Changed becomes True,
    ''' PropertyChanged("D1_Sixth") fires, and no recalculation starts.
    ''' </summary>
    Public Property D1_Sixth() As Double
        Get
            Return m_D1_Sixth
        End Get
        Set(ByVal value As Double)
            ' Values that differ only in rounding, such as 4 and 4.0000000001, are different
            ' Doubles, so this test treats them as a change.
            If Not m_D1_Sixth = value Then
                m_D1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D2_Sixth() As Double
        Get
            Return m_D2_Sixth
        End Get
        Set(ByVal value As Double)
            ' A write that fails this test leaves m_Changed exactly as it was. A repeated write
            ' cannot set the dirty flag.
            If Not m_D2_Sixth = value Then
                m_D2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D2_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D3_Sixth() As Double
        Get
            Return m_D3_Sixth
        End Get
        Set(ByVal value As Double)
            ' The order here is store, mark dirty, notify, recalculate. Moving the event after
            ' ReCalculate would make handlers see values that have already been recalculated.
            If Not m_D3_Sixth = value Then
                m_D3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D3_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D4_Sixth() As Double
        Get
            Return m_D4_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_D4_Sixth = value Then
                m_D4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D4_Sixth"))
                ' Skipping ReCalculate under the busy flag means D4_Sixth may stay out of step
                ' with derived values until a recalculation runs with the flag cleared.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D5_Sixth() As Double
        Get
            Return m_D5_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_D5_Sixth = value Then
                m_D5_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D5_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D6_Sixth() As Double
        Get
            Return m_D6_Sixth
        End Get
        Set(ByVal value As Double)
            ' Handlers of PropertyChanged run before the setter returns, so a handler that assigns
            ' D6_Sixth again re-enters this setter. The equality test stops it once the value
            ' matches.
            If Not m_D6_Sixth = value Then
                m_D6_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D6_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D7_Sixth() As Double
        Get
            Return m_D7_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_D7_Sixth = value Then
                m_D7_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D7_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D8_Sixth() As Double
        Get
            Return m_D8_Sixth
        End Get
        Set(ByVal value As Double)
            ' The name literal here and in each other setter is spelled exactly like its property,
            ' because listeners do not check the name against the class.
            If Not m_D8_Sixth = value Then
                m_D8_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D8_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Total properties keep the same sequence. D1_Total and D2_Total each add one more
    ''' notification at the end, and D3_Total through D8_Total do not.
    ''' </summary>
    Public Property D1_Total() As Double
        Get
            Return m_D1_Total
        End Get
        Set(ByVal value As Double)
            If Not m_D1_Total = value Then
                m_D1_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_Total"))
                ' For D1_Total, recalculation is still gated by the busy flag, but the extra event
                ' below is not.
                If Not IsBusyInCalculating Then ReCalculate()
                ' CashPaymentRowChanged fires after ReCalculate, so when recalculation ran,
                ' subscribers see recomputed values. It also fires when IsBusyInCalculating
                ' suppressed the recalculation. It does not fire at all when the assigned value
                ' equals the stored one.
                RaiseEvent CashPaymentRowChanged(Me, New EventArgs)
            End If
        End Set
    End Property

    Public Property D2_Total() As Double
        Get
            Return m_D2_Total
        End Get
        Set(ByVal value As Double)
            If Not m_D2_Total = value Then
                m_D2_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D2_Total"))
                ' For D2_Total, ReCalculate finishes before the extra event, so
                ' STCenvatCreditChanged subscribers read results that already reflect the new
                ' total.
                If Not IsBusyInCalculating Then ReCalculate()
                ' STCenvatCreditChanged fires only when D2_Total actually changes, and it fires
                ' whether or not the busy flag allowed recalculation. It carries an empty
                ' EventArgs, so subscribers must read D2_Total themselves.
                RaiseEvent STCenvatCreditChanged(Me, New EventArgs)
            End If
        End Set
    End Property

    Public Property D3_Total() As Double
        Get
            Return m_D3_Total
        End Get
        Set(ByVal value As Double)
            If Not m_D3_Total = value Then
                m_D3_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D3_Total"))
                ' D3_Total raises only PropertyChanged. Code that needs a row-level notification
                ' for this total must listen for the name "D3_Total".
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D4_Total() As Double
        Get
            Return m_D4_Total
        End Get
        Set(ByVal value As Double)
            If Not m_D4_Total = value Then
                m_D4_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D4_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D5_Total() As Double
        Get
            Return m_D5_Total
        End Get
        Set(ByVal value As Double)
            If Not m_D5_Total = value Then
                m_D5_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D5_Total"))
                ' Example: D5_Total moves from 100 to 150 with the busy flag false. The field is
                ' set, m_Changed becomes True, "D5_Total" is announced, and ReCalculate runs, with
                ' no further event.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D6_Total() As Double
        Get
            Return m_D6_Total
        End Get
        Set(ByVal value As Double)
            If Not m_D6_Total = value Then
                m_D6_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D6_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D7_Total() As Double
        Get
            Return m_D7_Total
        End Get
        Set(ByVal value As Double)
            If Not m_D7_Total = value Then
                m_D7_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D7_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property D8_Total() As Double
        Get
            Return m_D8_Total
        End Get
        Set(ByVal value As Double)
            If Not m_D8_Total = value Then
                m_D8_Total = value
                m_Changed = True
                ' D8_Total is the last of the Total properties and behaves like D3_Total through
                ' D7_Total, with no extra event.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D8_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The DA-prefixed properties use the same sequence as the D ones. They share m_Changed and
    ''' IsBusyInCalculating with them, so a write to any DA value marks the whole object dirty.
    ''' </summary>
    Public Property DA1_First() As Double
        Get
            Return m_DA1_First
        End Get
        Set(ByVal value As Double)
            ' Example: DA1_First holds 0, a fresh Double's default, and is assigned 0. Nothing
            ' happens, so initialising to zero does not mark the object dirty.
            If Not m_DA1_First = value Then
                m_DA1_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA2_First() As Double
        Get
            Return m_DA2_First
        End Get
        Set(ByVal value As Double)
            If Not m_DA2_First = value Then
                m_DA2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA2_First"))
                ' DA2_First recalculates only when the busy flag is clear. Under the flag, the new
                ' value waits for the next recalculation started elsewhere.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA3_First() As Double
        Get
            Return m_DA3_First
        End Get
        Set(ByVal value As Double)
            If Not m_DA3_First = value Then
                m_DA3_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA3_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA4_First() As Double
        Get
            Return m_DA4_First
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_First = value Then
                m_DA4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA5_First() As Double
        Get
            Return m_DA5_First
        End Get
        Set(ByVal value As Double)
            If Not m_DA5_First = value Then
                m_DA5_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA5_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA6_First() As Double
        Get
            Return m_DA6_First
        End Get
        Set(ByVal value As Double)
            If Not m_DA6_First = value Then
                m_DA6_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA6_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Second-suffixed DA properties start here. Example: DA1_Second goes from 2 to 3, and the
    ''' four steps run in order.
    ''' </summary>
    Public Property DA1_Second() As Double
        Get
            Return m_DA1_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DA1_Second = value Then
                m_DA1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA2_Second() As Double
        Get
            Return m_DA2_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DA2_Second = value Then
                m_DA2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA2_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA3_Second() As Double
        Get
            Return m_DA3_Second
        End Get
        Set(ByVal value As Double)
            ' For DA3_Second, a value of 2 replaced by 2.0 is the same Double, so the write is
            ' ignored.
            If Not m_DA3_Second = value Then
                m_DA3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA3_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA4_Second() As Double
        Get
            Return m_DA4_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_Second = value Then
                m_DA4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA5_Second() As Double
        Get
            Return m_DA5_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DA5_Second = value Then
                m_DA5_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA5_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA6_Second() As Double
        Get
            Return m_DA6_Second
        End Get
        Set(ByVal value As Double)
            If Not m_DA6_Second = value Then
                m_DA6_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA6_Second"))
                ' No change is announced for other properties from this setter. Any values that
                ' ReCalculate changes raise their own events through their setters.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Third-suffixed DA properties repeat the pattern unchanged. Each raises exactly one
    ''' PropertyChanged per real change.
    ''' </summary>
    Public Property DA1_Third() As Double
        Get
            Return m_DA1_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DA1_Third = value Then
                m_DA1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA2_Third() As Double
        Get
            Return m_DA2_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DA2_Third = value Then
                m_DA2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA2_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA3_Third() As Double
        Get
            Return m_DA3_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DA3_Third = value Then
                m_DA3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA3_Third"))
                ' A handler exception at the RaiseEvent above would skip this call and leave
                ' DA3_Third stored but not recalculated.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA4_Third() As Double
        Get
            Return m_DA4_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_Third = value Then
                m_DA4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA5_Third() As Double
        Get
            Return m_DA5_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DA5_Third = value Then
                m_DA5_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA5_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA6_Third() As Double
        Get
            Return m_DA6_Third
        End Get
        Set(ByVal value As Double)
            If Not m_DA6_Third = value Then
                m_DA6_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA6_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Fourth-suffixed DA properties follow. Like the others, reading them has no side effects.
    ''' </summary>
    Public Property DA1_Fourth() As Double
        Get
            Return m_DA1_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DA1_Fourth = value Then
                m_DA1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA2_Fourth() As Double
        Get
            Return m_DA2_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DA2_Fourth = value Then
                m_DA2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA2_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA3_Fourth() As Double
        Get
            Return m_DA3_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DA3_Fourth = value Then
                m_DA3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA3_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA4_Fourth() As Double
        Get
            Return m_DA4_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_Fourth = value Then
                m_DA4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_Fourth"))
                ' With the busy flag clear, each distinct assignment to DA4_Fourth costs one full
                ' ReCalculate call.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA5_Fourth() As Double
        Get
            Return m_DA5_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DA5_Fourth = value Then
                m_DA5_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA5_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA6_Fourth() As Double
        Get
            Return m_DA6_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_DA6_Fourth = value Then
                m_DA6_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA6_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Fifth-suffixed DA properties come last and keep the same store, mark, notify and
    ''' recalculate order.
    ''' </summary>
    Public Property DA1_Fifth() As Double
        Get
            Return m_DA1_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DA1_Fifth = value Then
                m_DA1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA2_Fifth() As Double
        Get
            Return m_DA2_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DA2_Fifth = value Then
                m_DA2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA2_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA3_Fifth() As Double
        Get
            Return m_DA3_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DA3_Fifth = value Then
                m_DA3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA3_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA4_Fifth() As Double
        Get
            Return m_DA4_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DA4_Fifth = value Then
                m_DA4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA4_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property DA5_Fifth() As Double
        Get
            Return m_DA5_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_DA5_Fifth = value Then
                m_DA5_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA5_Fifth"))
                ' DA5_Fifth ends the set. Like every setter here, it leaves IsBusyInCalculating
                ' unchanged and only reads it to decide whether to recalculate.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

#End Region

End Class
