Imports System.ComponentModel

Partial Public Class clsPartI33
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' The amounts are laid out column by column. First, Second, Third, Fifth and Sixth each list
    ''' I3_1, I3_2_1 to I3_2_7, I3_3_1 to I3_3_5 and I3_4 in that order, fourteen rows per column.
    ''' The Fourth column has the same rows, split around the text and row properties. Every Double
    ''' setter in this file uses the same five steps, so a change to any one amount can start
    ''' ReCalculate.
    ''' </summary>
    Public Property I3_1_First() As Double
        Get
            ' The getter just returns the backing field and starts no calculation. ReCalculate and
            ' PropertyChanged handlers can read it freely without setting off another pass.
            Return m_I3_1_First
        End Get
        Set(ByVal value As Double)
            ' Example: with m_I3_1_First at 0, assigning 1500 passes this test and runs the full
            ' update. Assigning 1500 a second time stops here, with no event and no recalculation.
            If m_I3_1_First <> value Then
                m_I3_1_First = value
                m_Changed = True
                ' PropertyChanged is raised before ReCalculate. A handler running at this point
                ' sees the new I3_1_First, while every figure that ReCalculate derives from it
                ' still holds its value from the previous pass.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_First"))
                ' ReCalculate runs synchronously inside the setter. When the assignment statement
                ' returns, the derived figures already reflect the new value, unless
                ' IsBusyInCalculating was True. In that case they stay as they were until the pass
                ' already under way finishes its own work.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Rows I3_2_1 to I3_2_7 follow one after another in each column. Their setters differ only in
    ''' the field they use and the name they send with the event.
    ''' </summary>
    Public Property I3_2_1_First() As Double
        Get
            Return m_I3_2_1_First
        End Get
        Set(ByVal value As Double)
            ' Double equality is exact: 0.1 + 0.2 evaluates to 0.30000000000000004. Assigning that
            ' sum when 0.3 is stored counts as a change and runs the whole update.
            If m_I3_2_1_First <> value Then
                m_I3_2_1_First = value
                m_Changed = True
                ' If a PropertyChanged handler throws, the exception leaves the setter here. The
                ' new figure is already stored and m_Changed is already True, but ReCalculate is
                ' not reached for this edit.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_1_First"))
                ' When IsBusyInCalculating is True, for example for a write made while a pass is
                ' running, the figure stays as written and no new pass starts. The pass already
                ' running then decides the totals, and any total it computed before this write is
                ' not revisited because of it.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' m_Changed is one flag shared by every amount setter and by the two credit-detail text
    ''' setters. It shows only that at least one of them changed, never which.
    ''' </summary>
    Public Property I3_2_2_First() As Double
        Get
            Return m_I3_2_2_First
        End Get
        Set(ByVal value As Double)
            ' While m_I3_2_2_First still holds 0, which a Double field does until something
            ' assigns it, assigning 0 leaves the object untouched: no edited mark, no event and no
            ' pass.
            If m_I3_2_2_First <> value Then
                m_I3_2_2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_2_First"))
                ' If ReCalculate throws, the exception leaves this setter after the field, the
                ' edited mark and the event have all taken effect. The new input stays stored
                ' alongside totals from before the edit.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Any Double is accepted as it stands: negative amounts, zero and Double.PositiveInfinity all
    ''' pass through unchanged. The setter does no rounding, so 10.005 is stored with its full
    ''' binary value.
    ''' </summary>
    Public Property I3_2_3_First() As Double
        Get
            Return m_I3_2_3_First
        End Get
        Set(ByVal value As Double)
            If m_I3_2_3_First <> value Then
                m_I3_2_3_First = value
                m_Changed = True
                ' The compiler does not tie the literal "I3_2_3_First" to the property name.
                ' Renaming the property means editing this string by hand as well.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_3_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' An Integer assigned here widens to Double before the test. Assigning 5 when 5.0 is stored
    ''' compares equal and does nothing.
    ''' </summary>
    Public Property I3_2_4_First() As Double
        Get
            Return m_I3_2_4_First
        End Get
        Set(ByVal value As Double)
            If m_I3_2_4_First <> value Then
                m_I3_2_4_First = value
                ' m_Changed is set before the event is raised, so a PropertyChanged handler that
                ' checks the edited mark already sees True.
                m_Changed = True
                ' A handler that assigns another amount at this point runs that setter's
                ' ReCalculate first, because IsBusyInCalculating is still False here. This setter
                ' then runs its own pass, so one edit can produce two passes.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_4_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_5_First() As Double
        Get
            Return m_I3_2_5_First
        End Get
        Set(ByVal value As Double)
            If m_I3_2_5_First <> value Then
                m_I3_2_5_First = value
                ' Example: changing 200 to 300 and then back to 200 leaves the stored figure as it
                ' began, but m_Changed stays True. The flag is never compared with earlier
                ' figures.
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_5_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_6_First() As Double
        Get
            Return m_I3_2_6_First
        End Get
        Set(ByVal value As Double)
            ' The test compares the new figure only with this row's stored field, not with any
            ' total. Assigning the stored value again is skipped even when other figures are out
            ' of date, so it cannot be used to bring totals up to date.
            If m_I3_2_6_First <> value Then
                m_I3_2_6_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_6_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_7_First() As Double
        Get
            Return m_I3_2_7_First
        End Get
        Set(ByVal value As Double)
            If m_I3_2_7_First <> value Then
                m_I3_2_7_First = value
                m_Changed = True
                ' The event carries Me as sender. A single handler attached to this object learns
                ' which figure changed only from the property name in the event arguments.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_7_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_3_1_First() As Double
        Get
            Return m_I3_3_1_First
        End Get
        Set(ByVal value As Double)
            ' Assigning a figure that is already stored, as happens when a screen writes back
            ' values it has not changed, raises no event and starts no pass. Repeated refreshes
            ' add no work here.
            If m_I3_3_1_First <> value Then
                m_I3_3_1_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_1_First"))
                ' Every changed amount starts its own pass. Assigning ten different amounts one
                ' after another while IsBusyInCalculating is False runs ReCalculate ten times, and
                ' only the last of those passes sees all ten inputs together. The earlier passes
                ' each work with a partly updated set of figures.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_3_2_First() As Double
        Get
            Return m_I3_3_2_First
        End Get
        Set(ByVal value As Double)
            If m_I3_3_2_First <> value Then
                ' The setter writes only m_I3_3_2_First and m_Changed. Any total that involves
                ' this row changes only when ReCalculate runs.
                m_I3_3_2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_First"))
                If IsBusyInCalculating = False Then ReCalculate()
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
                ' A new PropertyChangedEventArgs is built for each changed value, so a handler
                ' that keeps the arguments holds a separate object per edit.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' All the I3_3 rows share IsBusyInCalculating with every other setter in this file. While that
    ''' flag is True, none of them starts a pass.
    ''' </summary>
    Public Property I3_3_4_First() As Double
        Get
            Return m_I3_3_4_First
        End Get
        Set(ByVal value As Double)
            If m_I3_3_4_First <> value Then
                m_I3_3_4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_4_First"))
                ' The guard reads IsBusyInCalculating at the moment of the assignment. The same
                ' assignment may or may not recalculate, depending on whether a pass is under way.
                ' The stored value and the event are the same either way.
                If IsBusyInCalculating = False Then ReCalculate()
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
                ' Raising the event does not depend on IsBusyInCalculating: listeners hear about
                ' this change whether or not a pass follows.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_5_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' I3_4_First closes the First column. The Second column that follows starts again at I3_1 with
    ''' the same row order.
    ''' </summary>
    Public Property I3_4_First() As Double
        Get
            Return m_I3_4_First
        End Get
        Set(ByVal value As Double)
            If m_I3_4_First <> value Then
                m_I3_4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Second column repeats the First column's rows one for one, I3_1 through I3_4, each
    ''' backed by a field named m_ plus the property name. Adding a row means adding one such
    ''' property, with its own field and event name, to every column.
    ''' </summary>
    Public Property I3_1_Second() As Double
        Get
            Return m_I3_1_Second
        End Get
        Set(ByVal value As Double)
            ' Example: with 250.5 stored, assigning 250.50 compares equal, because both literals
            ' denote the same Double, so nothing happens. Assigning 250.51 runs the full update.
            If m_I3_1_Second <> value Then
                m_I3_1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_1_Second() As Double
        Get
            Return m_I3_2_1_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_2_1_Second <> value Then
                m_I3_2_1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_1_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_2_Second() As Double
        Get
            Return m_I3_2_2_Second
        End Get
        Set(ByVal value As Double)
            ' Values that differ only beyond display precision still count as different. 100 and
            ' 100.0000001 trigger the update even if a screen shows both as 100.00.
            If m_I3_2_2_Second <> value Then
                m_I3_2_2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_2_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_3_Second() As Double
        Get
            Return m_I3_2_3_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_2_3_Second <> value Then
                m_I3_2_3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_3_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_4_Second() As Double
        Get
            Return m_I3_2_4_Second
        End Get
        Set(ByVal value As Double)
            ' The setter cannot tell a screen from a loader. Filling figures in from saved data
            ' through this property also sets m_Changed to True and starts a pass for each changed
            ' value.
            If m_I3_2_4_Second <> value Then
                m_I3_2_4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_4_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_5_Second() As Double
        Get
            Return m_I3_2_5_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_2_5_Second <> value Then
                m_I3_2_5_Second = value
                m_Changed = True
                ' The event name "I3_2_5_Second" combines the row and the column. A listener
                ' filtering by row has to look at both parts of the name.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_5_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_6_Second() As Double
        Get
            Return m_I3_2_6_Second
        End Get
        Set(ByVal value As Double)
            ' Very large figures lose precision in a Double: 9007199254740993 is stored as
            ' 9007199254740992. Assigning the first when the second is stored compares equal and
            ' changes nothing.
            If m_I3_2_6_Second <> value Then
                m_I3_2_6_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_6_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_7_Second() As Double
        Get
            Return m_I3_2_7_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_2_7_Second <> value Then
                m_I3_2_7_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_7_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_3_1_Second() As Double
        Get
            Return m_I3_3_1_Second
        End Get
        Set(ByVal value As Double)
            ' I3_3_1_Second begins the I3_3 rows of the Second column. Like every other amount,
            ' its setter neither checks nor corrects the figure against any other row.
            If m_I3_3_1_Second <> value Then
                m_I3_3_1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_1_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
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
                ' Setting m_Changed again when it is already True has no further effect, so a
                ' second, different edit leaves the flag as the first one set it.
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_3_5_Second() As Double
        Get
            Return m_I3_3_5_Second
        End Get
        Set(ByVal value As Double)
            ' Nothing here limits how often ReCalculate runs. A control that writes on every
            ' keystroke, turning 1 into 12 and then 123, starts three passes, one per changed
            ' value.
            If m_I3_3_5_Second <> value Then
                m_I3_3_5_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_5_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_4_Second() As Double
        Get
            Return m_I3_4_Second
        End Get
        Set(ByVal value As Double)
            ' I3_4_Second ends the Second column. The Third column below follows the same row
            ' order.
            If m_I3_4_Second <> value Then
                m_I3_4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Third column begins here and keeps the row order used by First and Second. A
    ''' PropertyChanged listener receives Third-column changes under names ending in "_Third".
    ''' </summary>
    Public Property I3_1_Third() As Double
        Get
            Return m_I3_1_Third
        End Get
        Set(ByVal value As Double)
            ' Example: with 1200 stored, assigning 1200.0 does nothing. Assigning 1199.99 stores
            ' the new figure, raises "I3_1_Third" and, outside a running pass, recalculates.
            If m_I3_1_Third <> value Then
                m_I3_1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_1_Third() As Double
        Get
            Return m_I3_2_1_Third
        End Get
        Set(ByVal value As Double)
            ' Example in the Third column: with 90 stored, assigning 90.5 runs the update. A
            ' following assignment of 90.5 from another caller stops at this test, whichever
            ' caller it is.
            If m_I3_2_1_Third <> value Then
                m_I3_2_1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_1_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_2_Third() As Double
        Get
            Return m_I3_2_2_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_2_2_Third <> value Then
                m_I3_2_2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_2_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_3_Third() As Double
        Get
            Return m_I3_2_3_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_2_3_Third <> value Then
                m_I3_2_3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_3_Third"))
                ' ReCalculate is called without arguments, so nothing tells it which figure
                ' changed. The new value reaches it only through this object's state.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_4_Third() As Double
        Get
            Return m_I3_2_4_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_2_4_Third <> value Then
                m_I3_2_4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_4_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_5_Third() As Double
        Get
            Return m_I3_2_5_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_2_5_Third <> value Then
                m_I3_2_5_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_5_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_6_Third() As Double
        Get
            Return m_I3_2_6_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_2_6_Third <> value Then
                m_I3_2_6_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_6_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_3_2_Third() As Double
        Get
            Return m_I3_3_2_Third
        End Get
        Set(ByVal value As Double)
            ' Negative values are accepted: changing 50 to -50 is a change like any other and runs
            ' the full update.
            If m_I3_3_2_Third <> value Then
                m_I3_3_2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_3_3_Third() As Double
        Get
            Return m_I3_3_3_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_3_3_Third <> value Then
                m_I3_3_3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_4_Third() As Double
        Get
            Return m_I3_4_Third
        End Get
        Set(ByVal value As Double)
            ' I3_4_Third ends the Third column. The Fourth column starts next but is split across
            ' the file.
            If m_I3_4_Third <> value Then
                m_I3_4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only I3_1_Fourth and I3_2_1_Fourth appear at this point. The two credit-detail texts and the
    ''' two row properties come next, and the Fourth column then resumes with I3_2_2_Fourth and runs
    ''' on to I3_4_Fourth. Searching for a Fourth-column row means looking on both sides of that
    ''' gap.
    ''' </summary>
    Public Property I3_1_Fourth() As Double
        Get
            Return m_I3_1_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_1_Fourth <> value Then
                m_I3_1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_2_1_Fourth() As Double
        Get
            Return m_I3_2_1_Fourth
        End Get
        Set(ByVal value As Double)
            ' Each column keeps its own field. Setting I3_2_1_Fourth to 500 leaves I3_2_1_First
            ' and the other columns of this row untouched unless ReCalculate writes them.
            If m_I3_2_1_Fourth <> value Then
                m_I3_2_1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_1_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' This text property keeps the edited mark but never calls ReCalculate. Changing it updates
    ''' m_Changed and notifies bound screens without starting a pass. It also does not read
    ''' IsBusyInCalculating, so it behaves the same inside and outside a running recalculation.
    ''' </summary>
    Public Property OtherCreditTakenDetails() As String
        Get
            Return m_OtherCreditTakenDetails
        End Get
        Set(ByVal value As String)
            ' Visual Basic's <> on strings treats Nothing as an empty string, so replacing Nothing
            ' with "" or the reverse is not a change. The text is not trimmed, unlike the details
            ' properties further down. "abc" and "abc " therefore differ and do mark the return as
            ' edited.
            If m_OtherCreditTakenDetails <> value Then
                m_OtherCreditTakenDetails = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("OtherCreditTakenDetails"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' This text property takes the same steps as OtherCreditTakenDetails, with the same equality
    ''' test and no recalculation.
    ''' </summary>
    Public Property OtherCreditUtilizedDetails() As String
        Get
            Return m_OtherCreditUtilizedDetails
        End Get
        Set(ByVal value As String)
            ' The comparison follows the project's Option Compare setting. Whether "ABC" and "abc"
            ' count as different depends on that setting rather than on this code.
            If m_OtherCreditUtilizedDetails <> value Then
                m_OtherCreditUtilizedDetails = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("OtherCreditUtilizedDetails"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' SHE cess paid by CENVAT credit in the paid section, checked in Validate against the credit utilised for SHE cess.
    ''' </summary>
    Public Property PaidSectionCenvatCreditSHECessTotal() As clsReturnRow
        Get
            ' The getter hands back whatever was last assigned, Nothing included, since the setter
            ' does not check the value.
            Return m_PaidSectionCenvatCreditSHECessTotal
        End Get
        Set(ByVal value As clsReturnRow)
            ' This setter has no change check: every assignment, even of the object already held,
            ' raises PropertyChanged. m_Changed is left as it was, so swapping the row does not
            ' mark the return as edited. Listeners bound to this property are told about every
            ' assignment.
            m_PaidSectionCenvatCreditSHECessTotal = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("PaidSectionCenvatCreditSHECessTotal"))
        End Set
    End Property

    ''' <summary>
    ''' CENVAT credit of Part I 3.1 utilised towards SHE cess (I 3.1.3.3), carried over from clsPartI31 by clsReturn.
    ''' </summary>
    Public Property UtilizedCenvatCreditSHECessRow() As clsReturnRow
        Get
            Return m_UtilizedCenvatCreditSHECessRow
        End Get
        Set(ByVal value As clsReturnRow)
            ' Neither this setter nor the one above calls ReCalculate. Any figure computed from
            ' this row is brought up to date only by the next pass started elsewhere, such as by a
            ' changed amount. Until then, totals may still reflect the row held before.
            m_UtilizedCenvatCreditSHECessRow = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("UtilizedCenvatCreditSHECessRow"))
        End Set
    End Property

    ''' <summary>
    ''' Every amount property in this class follows the same steps in the same order: compare,
    ''' store, mark the return as edited, notify, then recalculate if no recalculation is running.
    ''' Keep that order in any new column or line so that all figures behave alike.
    ''' </summary>
    Public Property I3_2_2_Fourth() As Double
        Get
            Return m_I3_2_2_Fourth
        End Get
        Set(ByVal value As Double)
            ' The setter does nothing when the new value equals the stored one, so assigning the
            ' same figure neither marks the return as edited nor recalculates. Because this is a
            ' Double comparison, 0.0 and -0.0 count as equal. NaN never equals anything, itself
            ' included, so assigning NaN passes this test every time and repeats the full update.
            If m_I3_2_2_Fourth <> value Then
                ' The field is written before the event is raised, so a handler that reads
                ' I3_2_2_Fourth back gets the new figure, not the old one.
                m_I3_2_2_Fourth = value
                ' These setters only ever set m_Changed to True, never back to False. Once any
                ' amount differs from its stored value, the edited mark stays on.
                m_Changed = True
                ' The name passed here must match the property name exactly, because bound
                ' controls find the property by this string. A mismatch leaves the screen showing
                ' the old figure. RaiseEvent does nothing when there are no subscribers, so the
                ' object also works unbound.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_2_Fourth"))
                ' ReCalculate runs only when no recalculation is already in progress. If
                ' ReCalculate writes totals back through setters like this one, this check stops
                ' each of those writes from starting another pass, so one edit leads to one
                ' recalculation rather than nested ones. Those writes still set m_Changed and
                ' raise PropertyChanged.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_3_Fourth() As Double
        Get
            Return m_I3_2_3_Fourth
        End Get
        Set(ByVal value As Double)
            ' I3_2_3_Fourth follows the rules described on I3_2_2_Fourth. A comparison that finds
            ' the figures equal ends the setter at once.
            If m_I3_2_3_Fourth <> value Then
                m_I3_2_3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_3_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_4_Fourth() As Double
        Get
            Return m_I3_2_4_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_4_Fourth <> value Then
                m_I3_2_4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_4_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_5_Fourth() As Double
        Get
            Return m_I3_2_5_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_5_Fourth <> value Then
                m_I3_2_5_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_5_Fourth"))
                ' A figure computed elsewhere, such as 1000 / 3, is stored as 333.3333333333333. A
                ' later assignment of the rounded 333.33 counts as a change.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_6_Fourth() As Double
        Get
            Return m_I3_2_6_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_6_Fourth <> value Then
                m_I3_2_6_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_6_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_7_Fourth() As Double
        Get
            Return m_I3_2_7_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_7_Fourth <> value Then
                m_I3_2_7_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_7_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_1_Fourth() As Double
        Get
            Return m_I3_3_1_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_3_1_Fourth <> value Then
                m_I3_3_1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_1_Fourth"))
                ' I3_3_1_Fourth opens the I3_3 rows of the Fourth column. An edit here calls the
                ' same parameterless ReCalculate as an edit to any other row or column.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_2_Fourth() As Double
        Get
            Return m_I3_3_2_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_3_2_Fourth <> value Then
                m_I3_3_2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_3_Fourth() As Double
        Get
            Return m_I3_3_3_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_3_3_Fourth <> value Then
                m_I3_3_3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_4_Fourth() As Double
        Get
            Return m_I3_3_4_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_3_4_Fourth <> value Then
                m_I3_3_4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_4_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_4_Fourth() As Double
        Get
            Return m_I3_4_Fourth
        End Get
        Set(ByVal value As Double)
            ' I3_4_Fourth ends the Fourth column. The Fifth column follows with the same row
            ' order.
            If m_I3_4_Fourth <> value Then
                m_I3_4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Fifth-column amounts. They follow the same setter rules as the Fourth column above.
    ''' </summary>
    Public Property I3_1_Fifth() As Double
        Get
            Return m_I3_1_Fifth
        End Get
        Set(ByVal value As Double)
            ' Example: with 0 stored, assigning 75.25 marks the return as edited, raises
            ' "I3_1_Fifth" and, outside a running pass, recalculates. Assigning 75.25 again does
            ' none of these.
            If m_I3_1_Fifth <> value Then
                m_I3_1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_1_Fifth() As Double
        Get
            Return m_I3_2_1_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_1_Fifth <> value Then
                m_I3_2_1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_1_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_2_Fifth() As Double
        Get
            Return m_I3_2_2_Fifth
        End Get
        Set(ByVal value As Double)
            ' A screen that formats figures may write back a rounded value. If 12.345 is stored
            ' and 12.35 comes back, the test sees a change and runs the full update.
            If m_I3_2_2_Fifth <> value Then
                m_I3_2_2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_2_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_3_Fifth() As Double
        Get
            Return m_I3_2_3_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_3_Fifth <> value Then
                m_I3_2_3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_3_Fifth"))
                ' The check uses the stored field, so a caller cannot force a recalculation by
                ' assigning the same figure again.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_4_Fifth() As Double
        Get
            Return m_I3_2_4_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_4_Fifth <> value Then
                m_I3_2_4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_4_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_7_Fifth() As Double
        Get
            Return m_I3_2_7_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_7_Fifth <> value Then
                m_I3_2_7_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_7_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_2_Fifth() As Double
        Get
            Return m_I3_3_2_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_3_2_Fifth <> value Then
                m_I3_3_2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_3_Fifth() As Double
        Get
            Return m_I3_3_3_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_3_3_Fifth <> value Then
                m_I3_3_3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_4_Fifth() As Double
        Get
            Return m_I3_3_4_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_3_4_Fifth <> value Then
                m_I3_3_4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_4_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_4_Fifth() As Double
        Get
            Return m_I3_4_Fifth
        End Get
        Set(ByVal value As Double)
            ' I3_4_Fifth ends the Fifth column. The Sixth follows with the same row order.
            If m_I3_4_Fifth <> value Then
                m_I3_4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Sixth-column amounts. They follow the same setter rules as the other columns.
    ''' </summary>
    Public Property I3_1_Sixth() As Double
        Get
            Return m_I3_1_Sixth
        End Get
        Set(ByVal value As Double)
            ' Example: changing I3_1_Sixth from 400 to 0 is a change like any other. Clearing a
            ' figure to zero also marks the return as edited and recalculates.
            If m_I3_1_Sixth <> value Then
                m_I3_1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_Sixth"))
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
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
                ' Sixth-column rows start their own passes exactly like First-column rows, with no
                ' batching per column. Filling a column of fourteen changed figures runs fourteen
                ' passes outside a running recalculation.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_4_Sixth() As Double
        Get
            Return m_I3_2_4_Sixth
        End Get
        Set(ByVal value As Double)
            ' Edits to the Sixth column run the same ReCalculate as edits anywhere else, so a pass
            ' started here recomputes whatever that method derives from the other columns too.
            If m_I3_2_4_Sixth <> value Then
                m_I3_2_4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_4_Sixth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_5_Sixth() As Double
        Get
            Return m_I3_2_5_Sixth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_5_Sixth <> value Then
                m_I3_2_5_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_5_Sixth"))
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_1_Sixth() As Double
        Get
            Return m_I3_3_1_Sixth
        End Get
        Set(ByVal value As Double)
            ' Assigning Double.PositiveInfinity when a finite figure is stored counts as a change.
            ' Assigning it a second time compares equal, because infinity equals itself, and does
            ' nothing.
            If m_I3_3_1_Sixth <> value Then
                m_I3_3_1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_1_Sixth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_2_Sixth() As Double
        Get
            Return m_I3_3_2_Sixth
        End Get
        Set(ByVal value As Double)
            If m_I3_3_2_Sixth <> value Then
                m_I3_3_2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_Sixth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_3_Sixth() As Double
        Get
            Return m_I3_3_3_Sixth
        End Get
        Set(ByVal value As Double)
            If m_I3_3_3_Sixth <> value Then
                m_I3_3_3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_Sixth"))
                ' Double.MaxValue is accepted like any other figure. The setter does no size
                ' check, so any overflow to infinity can only happen in later arithmetic, not
                ' here.
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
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
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_4_Sixth() As Double
        Get
            Return m_I3_4_Sixth
        End Get
        Set(ByVal value As Double)
            ' I3_4_Sixth ends the last full column. The text properties and the I3_4_1 and
            ' I3_4_2_1 rows follow.
            If m_I3_4_Sixth <> value Then
                m_I3_4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Sixth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
#Region "Public interface (properties)"
    ''' <summary>
    ''' Free-text detail for item I3_4_2_3. Its setter follows different rules from the amount
    ''' properties.
    ''' </summary>
    Public Property I3_4_2_3_Details() As String
        Get
            Return m_I3_4_2_3_Details
        End Get
        Set(ByVal value As String)
            ' Nothing and "" both store String.Empty, so after this setter has run the getter
            ' never returns Nothing.
            If String.IsNullOrEmpty(value) Then
                value = String.Empty
            Else
                ' Leading and trailing spaces are removed, so "  note " is stored as "note". A
                ' value made only of spaces becomes an empty string.
                value = value.Trim()
            End If
            ' Unlike the amount setters, this stores the text and raises PropertyChanged even when
            ' the text is unchanged. It neither sets m_Changed nor calls ReCalculate, so editing
            ' the details alone does not mark the return as edited or change any total.
            m_I3_4_2_3_Details = value
            ' The event is raised even when the text is unchanged. A screen that writes the same
            ' text back on every refresh fires this event each time. Any handler listening for it
            ' should expect repeats with identical text.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_2_3_Details"))
        End Set
    End Property
    ''' <summary>
    ''' Uses the same handling as I3_4_2_3_Details: Nothing becomes empty, other text is trimmed,
    ''' and the return is not marked as edited.
    ''' </summary>
    Public Property I3_4_3_2_Details() As String
        Get
            Return m_I3_4_3_2_Details
        End Get
        Set(ByVal value As String)
            ' IsNullOrEmpty is tested first, so Trim is never called on Nothing. A value of
            ' Nothing goes straight to String.Empty.
            If String.IsNullOrEmpty(value) Then
                value = String.Empty
            Else
                ' Example: "  A-12 " is stored as "A-12". A caller comparing what it assigned with
                ' what the getter returns should expect the trimmed form.
                value = value.Trim()
            End If
            m_I3_4_3_2_Details = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_3_2_Details"))
        End Set
    End Property
    ''' <summary>
    ''' I3_4_1 has all six columns, First through Sixth. Each one follows the same change check,
    ''' edited mark, notification and recalculation guard as the amounts above.
    ''' </summary>
    Public Property I3_4_1_First() As Double
        Get
            Return m_I3_4_1_First
        End Get
        Set(ByVal value As Double)
            ' Within this region, I3_4_1 is the only row given all six columns. Its columns are
            ' not part of the column blocks above, so a change to the column layout there does not
            ' reach these properties. They must be kept in line by hand.
            If m_I3_4_1_First <> value Then
                m_I3_4_1_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_1_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_4_1_Second() As Double
        Get
            Return m_I3_4_1_Second
        End Get
        Set(ByVal value As Double)
            ' I3_4_1_Second is compared only with m_I3_4_1_Second. A figure equal to I3_4_1_First
            ' but different from the stored Second value still counts as a change.
            If m_I3_4_1_Second <> value Then
                m_I3_4_1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_1_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_4_1_Third() As Double
        Get
            Return m_I3_4_1_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_4_1_Third <> value Then
                m_I3_4_1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_1_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_4_1_Fourth() As Double
        Get
            Return m_I3_4_1_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_1_Fourth <> value Then
                m_I3_4_1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_1_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_4_1_Fifth() As Double
        Get
            Return m_I3_4_1_Fifth
        End Get
        Set(ByVal value As Double)
            ' As in the other columns, clearing I3_4_1_Fifth from 60 to 0 is a change and starts a
            ' pass. There is no separate path for clearing.
            If m_I3_4_1_Fifth <> value Then
                m_I3_4_1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_1_Fifth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_4_1_Sixth() As Double
        Get
            Return m_I3_4_1_Sixth
        End Get
        Set(ByVal value As Double)
            ' I3_4_1_Sixth is the last I3_4_1 column. The I3_4_2_1 row follows.
            If m_I3_4_1_Sixth <> value Then
                m_I3_4_1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_1_Sixth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The I3_4_2_1 columns use the same setter rules. A changed value calls ReCalculate unless a
    ''' recalculation is already running.
    ''' </summary>
    Public Property I3_4_2_1_First() As Double
        Get
            Return m_I3_4_2_1_First
        End Get
        Set(ByVal value As Double)
            ' This file declares I3_4_2_1 for the First to Fourth columns. Each of those setters
            ' is independent, so changing all four runs four passes outside a running
            ' recalculation. Each of the four raises its own event under its own name.
            If m_I3_4_2_1_First <> value Then
                m_I3_4_2_1_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_2_1_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_4_2_1_Second() As Double
        Get
            Return m_I3_4_2_1_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_1_Second <> value Then
                m_I3_4_2_1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_2_1_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_4_2_1_Third() As Double
        Get
            Return m_I3_4_2_1_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_4_2_1_Third <> value Then
                m_I3_4_2_1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_2_1_Third"))
                ' The event for each column carries its own name, such as "I3_4_2_1_Third" here. A
                ' screen bound to the First column is not told about this change.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property I3_4_2_1_Fourth() As Double
        Get
            Return m_I3_4_2_1_Fourth
        End Get
        Set(ByVal value As Double)
            ' I3_4_2_1_Fourth is the last amount in this file. Its setter keeps the same compare,
            ' store, mark, notify and recalculate order as every other amount above, and any new
            ' amount added after it would need all five steps in that order to behave alike.
            If m_I3_4_2_1_Fourth <> value Then
                m_I3_4_2_1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_2_1_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

#End Region
End Class
