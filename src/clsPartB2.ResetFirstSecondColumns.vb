Imports System.ComponentModel

Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Clears the specification and all 21 rows of every column, totals included. Recalculation is
    ''' held off for the whole run, while bound screens are still notified cell by cell.
    ''' </summary>
    Friend Sub Reset()
        ' The Try spans every assignment in the run. If a setter or a PropertyChanged handler
        ' throws, the Catch takes the exception and does nothing more, so clearing stops at that
        ' cell: cells before it are zero, cells after it keep their values, and Reset returns to
        ' its caller as if it had finished.
        Try
            ' This must be set before the first assignment below. Otherwise every cleared cell
            ' that held a non-zero value would call ReCalculate on a half-cleared grid, up to once
            ' per cell.
            IsBusyInCalculating = True

            ' The specification goes through its public setter, so bound screens are notified even
            ' when the text does not change. That setter never reads IsBusyInCalculating and never
            ' calls ReCalculate, so the flag set above has no effect on this line.
            B12_Specification = ""
            ' Any cell that was not already zero raises PropertyChanged and sets m_Changed as it
            ' is cleared, so resetting a filled grid leaves the section flagged as changed. Cells
            ' already at zero raise nothing.
            B2_1_First = 0.0
            ' Example with B2_1_First = 5 and B2_2_First = 0 before Reset: the line above stores
            ' 0, sets m_Changed and raises PropertyChanged for B2_1_First; this line finds 0 equal
            ' to 0 and returns without writing, flagging or notifying.
            B2_2_First = 0.0
            B2_3_First = 0.0
            B2_4_First = 0.0
            B2_5_First = 0.0
            ' Each cell is cleared through its property, not its backing field, so the equality
            ' test and the notification both apply; a screen bound to a cell that held a value is
            ' updated without any separate refresh call.
            B2_6_First = 0.0
            B2_7_First = 0.0
            B2_8_First = 0.0
            B2_9_First = 0.0
            B2_10_First = 0.0
            B2_11_First = 0.0
            ' A PropertyChanged handler that reads other cells while this run is in progress sees
            ' the rows and columns after the current one still holding their old values, and sees
            ' totals that no ReCalculate has touched.
            B2_12_First = 0.0
            B2_13_First = 0.0
            B2_14_First = 0.0
            B2_15_First = 0.0
            B2_16_First = 0.0
            ' A cell that holds NaN is always cleared with full effect, because NaN never equals
            ' 0.0: its setter stores 0, sets m_Changed and raises PropertyChanged.
            B2_17_First = 0.0
            B2_18_First = 0.0
            B2_19_First = 0.0
            B2_20_First = 0.0
            B2_21_First = 0.0

            ' The Second column starts only after all 21 First cells are zero. At that point the
            ' First column is empty while the other columns keep their old values, and nothing
            ' recalculates because the flag is still set.
            B2_1_Second = 0.0
            B2_2_Second = 0.0
            B2_3_Second = 0.0
            B2_4_Second = 0.0
            B2_5_Second = 0.0
            B2_6_Second = 0.0
            B2_7_Second = 0.0
            B2_8_Second = 0.0
            ' A cell holding -0.0 is left as it is, since -0.0 and 0.0 compare equal: its field
            ' keeps the negative zero and no event is raised for it.
            B2_9_Second = 0.0
            B2_10_Second = 0.0
            B2_11_Second = 0.0
            B2_12_Second = 0.0
            B2_13_Second = 0.0
            B2_14_Second = 0.0
            B2_15_Second = 0.0
            B2_16_Second = 0.0
            B2_17_Second = 0.0
            B2_18_Second = 0.0
            B2_19_Second = 0.0
            B2_20_Second = 0.0
            B2_21_Second = 0.0

            ' From here to the end of the Sixth column the assignments are the same 84, in the
            ' same order, as those in ResetThreeToSix, so a change to the columns in this range
            ' has to be made in both methods for them to keep clearing the same cells.
            B2_1_Third = 0.0
            B2_2_Third = 0.0
            B2_3_Third = 0.0
            B2_4_Third = 0.0
            B2_5_Third = 0.0
            B2_6_Third = 0.0
            B2_7_Third = 0.0
            B2_8_Third = 0.0
            B2_9_Third = 0.0
            B2_10_Third = 0.0
            B2_11_Third = 0.0
            B2_12_Third = 0.0
            B2_13_Third = 0.0
            B2_14_Third = 0.0
            B2_15_Third = 0.0
            B2_16_Third = 0.0
            B2_17_Third = 0.0
            B2_18_Third = 0.0
            B2_19_Third = 0.0
            B2_20_Third = 0.0
            B2_21_Third = 0.0

            ' As in the columns above, each of these cells raises its own PropertyChanged only
            ' when it held a non-zero value, so a screen bound to many cells may receive anywhere
            ' from zero to 21 notifications for this column.
            B2_1_Fourth = 0.0
            B2_2_Fourth = 0.0
            B2_3_Fourth = 0.0
            B2_4_Fourth = 0.0
            B2_5_Fourth = 0.0
            B2_6_Fourth = 0.0
            B2_7_Fourth = 0.0
            B2_8_Fourth = 0.0
            B2_9_Fourth = 0.0
            B2_10_Fourth = 0.0
            B2_11_Fourth = 0.0
            B2_12_Fourth = 0.0
            B2_13_Fourth = 0.0
            B2_14_Fourth = 0.0
            B2_15_Fourth = 0.0
            B2_16_Fourth = 0.0
            B2_17_Fourth = 0.0
            B2_18_Fourth = 0.0
            B2_19_Fourth = 0.0
            B2_20_Fourth = 0.0
            B2_21_Fourth = 0.0

            ' The Fifth column is cleared only after the Third and Fourth; while it still holds
            ' values, bound screens may already show the Third and Fourth columns as zero.
            B2_1_Fifth = 0.0
            B2_2_Fifth = 0.0
            B2_3_Fifth = 0.0
            B2_4_Fifth = 0.0
            B2_5_Fifth = 0.0
            B2_6_Fifth = 0.0
            B2_7_Fifth = 0.0
            B2_8_Fifth = 0.0
            B2_9_Fifth = 0.0
            B2_10_Fifth = 0.0
            B2_11_Fifth = 0.0
            B2_12_Fifth = 0.0
            B2_13_Fifth = 0.0
            B2_14_Fifth = 0.0
            B2_15_Fifth = 0.0
            B2_16_Fifth = 0.0
            B2_17_Fifth = 0.0
            B2_18_Fifth = 0.0
            B2_19_Fifth = 0.0
            B2_20_Fifth = 0.0
            B2_21_Fifth = 0.0

            ' Once the Sixth column is zero every period cell in the grid is zero, yet the totals
            ' still hold what the last ReCalculate produced; the block below is the only thing in
            ' this method that brings them to zero.
            B2_1_Sixth = 0.0
            B2_2_Sixth = 0.0
            B2_3_Sixth = 0.0
            B2_4_Sixth = 0.0
            B2_5_Sixth = 0.0
            B2_6_Sixth = 0.0
            B2_7_Sixth = 0.0
            B2_8_Sixth = 0.0
            B2_9_Sixth = 0.0
            B2_10_Sixth = 0.0
            B2_11_Sixth = 0.0
            B2_12_Sixth = 0.0
            B2_13_Sixth = 0.0
            B2_14_Sixth = 0.0
            B2_15_Sixth = 0.0
            B2_16_Sixth = 0.0
            B2_17_Sixth = 0.0
            B2_18_Sixth = 0.0
            B2_19_Sixth = 0.0
            B2_20_Sixth = 0.0
            B2_21_Sixth = 0.0

            ' The totals are cleared explicitly and last, because no ReCalculate runs during this
            ' method to derive them from the zeroed periods.
            B2_1_Total = 0.0
            ' The totals are assigned through their properties after all period cells are zero, so
            ' any handler run by these assignments sees every period cell already cleared.
            B2_2_Total = 0.0
            B2_3_Total = 0.0
            B2_4_Total = 0.0
            B2_5_Total = 0.0
            B2_6_Total = 0.0
            B2_7_Total = 0.0
            B2_8_Total = 0.0
            B2_9_Total = 0.0
            B2_10_Total = 0.0
            B2_11_Total = 0.0
            B2_12_Total = 0.0
            B2_13_Total = 0.0
            B2_14_Total = 0.0
            B2_15_Total = 0.0
            B2_16_Total = 0.0
            B2_17_Total = 0.0
            B2_18_Total = 0.0
            B2_19_Total = 0.0
            B2_20_Total = 0.0
            B2_21_Total = 0.0
        Catch ex As Exception

        Finally
            ' The flag is cleared, not restored. If a caller had already set it before calling
            ' Reset, it is False on return and later edits recalculate again.
            IsBusyInCalculating = False
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the Third to Sixth columns. The specification, the First and Second columns and
    ''' the totals keep their values. Because recalculation is held off, this method does not update
    ''' the totals; they stay as they were until ReCalculate next runs.
    ''' </summary>
    Friend Sub ResetThreeToSix()
        ' Structured like Reset: the flag is set first inside the Try and cleared in Finally. If a
        ' setter or handler throws, the Catch absorbs it and the cells after that point in the
        ' Third to Sixth columns keep their values.
        Try
            ' Held for the same reason as in Reset: 84 assignments follow, and each one that
            ' changes a value would otherwise recalculate.
            IsBusyInCalculating = True

            ' The specification and the First and Second columns are never assigned here, so they
            ' raise no events. Example: a grid whose only non-zero cells are B2_5_First = 2 and
            ' B2_5_Sixth = 3 ends with B2_5_First = 2, B2_5_Sixth = 0, m_Changed True and exactly
            ' one PropertyChanged, for B2_5_Sixth.
            B2_1_Third = 0.0
            B2_2_Third = 0.0
            B2_3_Third = 0.0
            B2_4_Third = 0.0
            B2_5_Third = 0.0
            B2_6_Third = 0.0
            B2_7_Third = 0.0
            B2_8_Third = 0.0
            B2_9_Third = 0.0
            B2_10_Third = 0.0
            B2_11_Third = 0.0
            B2_12_Third = 0.0
            B2_13_Third = 0.0
            B2_14_Third = 0.0
            B2_15_Third = 0.0
            B2_16_Third = 0.0
            B2_17_Third = 0.0
            B2_18_Third = 0.0
            B2_19_Third = 0.0
            B2_20_Third = 0.0
            B2_21_Third = 0.0

            ' m_Changed is set only by cells that actually change here, so calling ResetThreeToSix
            ' on a grid whose Third to Sixth columns are already zero leaves m_Changed as it was.
            B2_1_Fourth = 0.0
            B2_2_Fourth = 0.0
            B2_3_Fourth = 0.0
            B2_4_Fourth = 0.0
            B2_5_Fourth = 0.0
            B2_6_Fourth = 0.0
            B2_7_Fourth = 0.0
            B2_8_Fourth = 0.0
            B2_9_Fourth = 0.0
            B2_10_Fourth = 0.0
            B2_11_Fourth = 0.0
            B2_12_Fourth = 0.0
            B2_13_Fourth = 0.0
            B2_14_Fourth = 0.0
            B2_15_Fourth = 0.0
            B2_16_Fourth = 0.0
            B2_17_Fourth = 0.0
            B2_18_Fourth = 0.0
            B2_19_Fourth = 0.0
            B2_20_Fourth = 0.0
            B2_21_Fourth = 0.0

            ' Example: on a grid with three non-zero cells in the Fourth column and none elsewhere
            ' from Third to Sixth, this method raises three PropertyChanged events and calls
            ' ReCalculate no times.
            B2_1_Fifth = 0.0
            B2_2_Fifth = 0.0
            B2_3_Fifth = 0.0
            B2_4_Fifth = 0.0
            B2_5_Fifth = 0.0
            B2_6_Fifth = 0.0
            B2_7_Fifth = 0.0
            B2_8_Fifth = 0.0
            B2_9_Fifth = 0.0
            B2_10_Fifth = 0.0
            B2_11_Fifth = 0.0
            B2_12_Fifth = 0.0
            B2_13_Fifth = 0.0
            B2_14_Fifth = 0.0
            B2_15_Fifth = 0.0
            B2_16_Fifth = 0.0
            B2_17_Fifth = 0.0
            B2_18_Fifth = 0.0
            B2_19_Fifth = 0.0
            B2_20_Fifth = 0.0
            B2_21_Fifth = 0.0

            ' After this last column, the totals are left as they were before the call. A caller
            ' that needs them to match the cleared columns has to get ReCalculate to run
            ' afterwards, for example through a later cell edit made once the flag is False.
            B2_1_Sixth = 0.0
            B2_2_Sixth = 0.0
            B2_3_Sixth = 0.0
            B2_4_Sixth = 0.0
            B2_5_Sixth = 0.0
            B2_6_Sixth = 0.0
            B2_7_Sixth = 0.0
            B2_8_Sixth = 0.0
            B2_9_Sixth = 0.0
            B2_10_Sixth = 0.0
            B2_11_Sixth = 0.0
            B2_12_Sixth = 0.0
            B2_13_Sixth = 0.0
            B2_14_Sixth = 0.0
            B2_15_Sixth = 0.0
            B2_16_Sixth = 0.0
            B2_17_Sixth = 0.0
            B2_18_Sixth = 0.0
            B2_19_Sixth = 0.0
            B2_20_Sixth = 0.0
            B2_21_Sixth = 0.0

            ' On the normal path this is the last statement in the Try, so no setter above runs
            ' with the flag False; Finally then sets it to False again.
            IsBusyInCalculating = False
        Catch ex As Exception

        Finally
            ' Runs whether or not an assignment or a PropertyChanged handler throws, so the flag
            ' is False whenever this method returns.
            IsBusyInCalculating = False
        End Try
    End Sub


    ''' <summary>
    ''' Free-text specification for the section. Null and empty are stored unchanged; any other
    ''' value is stored trimmed, so " abc " is kept as "abc" and "   " becomes "".
    ''' </summary>
    Public Property B12_Specification As String
        Get
            ' Returns the field without change: Nothing if Nothing was last assigned, otherwise
            ' the text as trimmed by the setter.
            Return m_B12_Specification
        End Get
        Set(ByVal value As String)
            ' Here bChanged only means the text is non-empty; it does not compare against the
            ' stored value.
            Dim bChanged As Boolean = Not String.IsNullOrEmpty(value)


            ' Trim removes white space only at the two ends, so "  a  b " is stored as "a  b". The
            ' guard also keeps Trim from being called on Nothing, which would throw a
            ' NullReferenceException.
            If bChanged Then value = value.Trim

            ' No comparison with the stored text comes before this write, so the setter cannot
            ' tell a caller whether the text differed; code that needs that must compare before
            ' assigning.
            m_B12_Specification = value


            ' Raised on every assignment, even when the stored text is the same. This property
            ' does not set m_Changed and does not call ReCalculate.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B12_Specification"))
        End Set
    End Property


    ''' <summary>
    ''' Every grid cell follows one order. The backing field is written first, so a bound screen
    ''' reading the property in its PropertyChanged handler sees the new value. Then m_Changed is
    ''' set, then the event is raised, and ReCalculate runs last unless IsBusyInCalculating is set.
    ''' </summary>
    Public Property B2_1_First As Double
        Get
            ' Returns the backing field with no rounding or recomputation, so the value read is
            ' exactly the Double the setter last stored.
            Return m_B2_1_First
        End Get
        Set(ByVal value As Double)
            ' Exact Double comparison: writing 12.5 over 12.5 raises nothing and does not
            ' recalculate, but 12.5 over 12.500000001 counts as a change. NaN never equals itself,
            ' so assigning NaN always counts as a change, even when the field already holds NaN.
            ' 0.0 and -0.0 compare equal, so one over the other is no change.
            Dim bChanged As Boolean = Not Me.m_B2_1_First = value


            ' Visual Basic's = on two Doubles is a numeric comparison, so this test does not
            ' depend on Option Compare or on culture settings.
            If bChanged Then
                m_B2_1_First = value
                ' Set only on a real change and never cleared by this setter, so it stays True
                ' after the value is put back to what it was.
                m_Changed = True
                ' The name in the event arguments must match the property name exactly, because
                ' data binding finds the property by that name; a name that does not match leaves
                ' bound screens showing the old value.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_1_First"))
                ' Skipped while Reset or ResetThreeToSix runs, so a bulk clear does not
                ' recalculate after every cell.
                If IsBusyInCalculating = False Then
                    ' Handlers of the event above have already run here, so they see the new cell
                    ' while whatever ReCalculate derives still reflects the old value. If
                    ' ReCalculate throws, the exception leaves this setter with the field,
                    ' m_Changed and the event already done.
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    ''' <summary>
    ''' Same setter as B2_1_First apart from its field and the name in the event; the notes there on
    ''' equality, m_Changed, notification and the busy flag apply to each cell setter below.
    ''' </summary>
    Public Property B2_2_First As Double
        Get
            Return m_B2_2_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_2_First = value


            If bChanged Then
                m_B2_2_First = value
                m_Changed = True
                ' Under Reset this line is reached only if B2_2_First held something other than
                ' zero, and the next step is skipped, so the field write, m_Changed and this event
                ' are the whole effect.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_2_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_3_First As Double
        Get
            Return m_B2_3_First
        End Get
        Set(ByVal value As Double)
            ' Infinity is compared like any other Double: writing PositiveInfinity over 0.0 counts
            ' as a change, and writing it again over itself does not, unlike NaN.
            Dim bChanged As Boolean = Not Me.m_B2_3_First = value


            If bChanged Then
                m_B2_3_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_3_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_4_First As Double
        Get
            Return m_B2_4_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_4_First = value


            If bChanged Then
                m_B2_4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_4_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_5_First As Double
        Get
            Return m_B2_5_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_5_First = value


            If bChanged Then
                ' The field is written before the event, so a handler that writes this property
                ' back to its old value re-enters the setter, finds a difference and, when not
                ' busy, runs ReCalculate inside the outer call; the outer setter then runs
                ' ReCalculate again.
                m_B2_5_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_5_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_6_First As Double
        Get
            Return m_B2_6_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_6_First = value


            If bChanged Then
                m_B2_6_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_6_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_7_First As Double
        Get
            Return m_B2_7_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_7_First = value


            If bChanged Then
                m_B2_7_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_7_First"))
                If IsBusyInCalculating = False Then
                    ' ReCalculate is called directly, on the thread that set the property, so the
                    ' assignment statement does not complete until the recalculation has finished.
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_8_First As Double
        Get
            Return m_B2_8_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_8_First = value


            If bChanged Then
                m_B2_8_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_8_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_9_First As Double
        Get
            Return m_B2_9_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_9_First = value


            If bChanged Then
                m_B2_9_First = value
                ' m_Changed is one field shared by all cell setters here, so it records that some
                ' cell changed, not which one; the event name is the only signal of which cell it
                ' was.
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_9_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_10_First As Double
        Get
            Return m_B2_10_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_10_First = value


            If bChanged Then
                m_B2_10_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_10_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_11_First As Double
        Get
            Return m_B2_11_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_11_First = value


            If bChanged Then
                m_B2_11_First = value
                m_Changed = True
                ' RaiseEvent does nothing when no handler is attached, so setting a cell on an
                ' instance with no bound screen still updates the field and m_Changed and still
                ' recalculates.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_11_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_12_First As Double
        Get
            Return m_B2_12_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_12_First = value


            If bChanged Then
                m_B2_12_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_12_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property


    Public Property B2_13_First As Double
        Get
            Return m_B2_13_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_13_First = value


            If bChanged Then
                m_B2_13_First = value
                m_Changed = True
                ' When a user edits cells one at a time, each accepted change reaches this point
                ' and triggers a full ReCalculate; Reset and ResetThreeToSix avoid that by setting
                ' IsBusyInCalculating around their bulk writes.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_13_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_14_First As Double
        Get
            Return m_B2_14_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_14_First = value


            If bChanged Then
                m_B2_14_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_14_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_15_First As Double
        Get
            Return m_B2_15_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_15_First = value


            If bChanged Then
                m_B2_15_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_15_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_16_First As Double
        Get
            Return m_B2_16_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_16_First = value


            If bChanged Then
                m_B2_16_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_16_First"))
                If IsBusyInCalculating = False Then
                    ' Any write made while IsBusyInCalculating is True, whoever set it, stores the
                    ' value and notifies but does not recalculate; that flag is the only condition
                    ' that blocks ReCalculate in this setter.
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_17_First As Double
        Get
            Return m_B2_17_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_17_First = value


            If bChanged Then
                m_B2_17_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_17_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_18_First As Double
        Get
            Return m_B2_18_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_18_First = value


            If bChanged Then
                m_B2_18_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_18_First"))
                If IsBusyInCalculating = False Then
                    ' Putting a value back to what it was before does not undo the first change:
                    ' the second write is a change of its own, so it notifies and recalculates
                    ' again.
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_19_First As Double
        Get
            Return m_B2_19_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_19_First = value


            If bChanged Then
                m_B2_19_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_19_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_20_First As Double
        Get
            Return m_B2_20_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_20_First = value


            If bChanged Then
                m_B2_20_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_20_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_21_First As Double
        Get
            Return m_B2_21_First
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_21_First = value


            If bChanged Then
                m_B2_21_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_21_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property


    ''' <summary>
    ''' The Second column uses the same order as the First: write the field, flag the change,
    ''' notify, then recalculate unless busy.
    ''' </summary>
    Public Property B2_1_Second As Double
        Get
            Return m_B2_1_Second
        End Get
        Set(ByVal value As Double)
            ' Example: writing 7 into this cell while it holds 0 and the flag is False stores 7,
            ' sets m_Changed, raises PropertyChanged for B2_1_Second and then calls ReCalculate
            ' once.
            Dim bChanged As Boolean = Not Me.m_B2_1_Second = value


            If bChanged Then
                m_B2_1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_1_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_2_Second As Double
        Get
            Return m_B2_2_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_2_Second = value


            If bChanged Then
                m_B2_2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_2_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_3_Second As Double
        Get
            Return m_B2_3_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_3_Second = value


            If bChanged Then
                m_B2_3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_3_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_4_Second As Double
        Get
            Return m_B2_4_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_4_Second = value


            If bChanged Then
                m_B2_4_Second = value
                ' A value assigned while busy is stored and shown but not reflected in anything
                ' ReCalculate derives until ReCalculate next runs, so the busy flag has to be
                ' released before callers rely on derived values.
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_4_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_5_Second As Double
        Get
            Return m_B2_5_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_5_Second = value


            If bChanged Then
                m_B2_5_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_5_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_6_Second As Double
        Get
            Return m_B2_6_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_6_Second = value


            If bChanged Then
                m_B2_6_Second = value
                m_Changed = True
                ' The event is raised after m_Changed is set, so code run from the event already
                ' sees m_Changed set.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_6_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_7_Second As Double
        Get
            Return m_B2_7_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_7_Second = value


            If bChanged Then
                m_B2_7_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_7_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_8_Second As Double
        Get
            Return m_B2_8_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_8_Second = value


            If bChanged Then
                m_B2_8_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_8_Second"))
                If IsBusyInCalculating = False Then
                    ' Each notification allocates a new PropertyChangedEventArgs; during Reset
                    ' that happens once per non-zero cell, not once per cell.
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_9_Second As Double
        Get
            Return m_B2_9_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_9_Second = value


            If bChanged Then
                m_B2_9_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_9_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_10_Second As Double
        Get
            Return m_B2_10_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_10_Second = value


            If bChanged Then
                m_B2_10_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_10_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_11_Second As Double
        Get
            Return m_B2_11_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_11_Second = value


            If bChanged Then
                m_B2_11_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_11_Second"))
                If IsBusyInCalculating = False Then
                    ' The field write inside the If keeps the value as given; the setter does no
                    ' range check, and negatives, very large numbers and Infinity are all stored
                    ' as they are.
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_12_Second As Double
        Get
            Return m_B2_12_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_12_Second = value


            If bChanged Then
                m_B2_12_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_12_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property


    Public Property B2_13_Second As Double
        Get
            Return m_B2_13_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_13_Second = value


            If bChanged Then
                m_B2_13_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_13_Second"))
                ' Reset clears this cell with the rest of its column; ResetThreeToSix never
                ' assigns it, so its value survives that call.
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_14_Second As Double
        Get
            Return m_B2_14_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_14_Second = value


            If bChanged Then
                m_B2_14_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_14_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_15_Second As Double
        Get
            Return m_B2_15_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_15_Second = value


            If bChanged Then
                m_B2_15_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_15_Second"))
                If IsBusyInCalculating = False Then
                    ' Nothing in these setters or in the two reset methods sets m_Changed back to
                    ' False.
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_16_Second As Double
        Get
            Return m_B2_16_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_16_Second = value


            If bChanged Then
                m_B2_16_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_16_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_17_Second As Double
        Get
            Return m_B2_17_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_17_Second = value


            If bChanged Then
                m_B2_17_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_17_Second"))
                ' If a PropertyChanged handler throws, the exception leaves the setter before
                ' ReCalculate runs, so the field and m_Changed are updated while derived values
                ' are not.
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    Public Property B2_18_Second As Double
        Get
            Return m_B2_18_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_18_Second = value


            If bChanged Then
                m_B2_18_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_18_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If


            End If
        End Set
    End Property

    ''' <summary>
    ''' Like every Second cell, this one is cleared by Reset but not by ResetThreeToSix, so its
    ''' value and its events depend on which of the two a caller uses.
    ''' </summary>
    Public Property B2_19_Second As Double
        Get
            Return m_B2_19_Second
        End Get
        Set(ByVal value As Double)
            Dim bChanged As Boolean = Not Me.m_B2_19_Second = value


            If bChanged Then
                m_B2_19_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B2_19_Second"))
                If IsBusyInCalculating = False Then
                    ' When ReCalculate returns, the setter ends with no further step, so anything
                    ' ReCalculate changes is the last effect of the assignment that a caller sees.
                    ReCalculate()
                End If


            End If
        End Set
    End Property

End Class
