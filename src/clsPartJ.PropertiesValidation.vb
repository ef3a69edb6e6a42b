Partial Public Class clsPartJ
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The Second group has only J31 to J35. The Third, Fourth and Fifth groups each have J11 to
    ''' J15, J21 to J25 and J31 to J35, and the Sixth group stops at J22.
    ''' </summary>
    Public Property J31_Second() As Double
        Get
            Return Me.m_J31_Second
        End Get
        Set(ByVal Value As Double)
            ' Assigning the value already held is ignored: no flag, no event and no recalculation.
            ' This keeps a binding that writes back an unchanged value from starting a
            ' recalculation. The test is plain Double equality, so 0.0 and -0.0 count as the same
            ' value, while NaN never equals itself and is treated as a change every time it is
            ' assigned.
            If Not (Me.m_J31_Second = Value) Then
                ' The field is written before the event is raised so that a handler reading
                ' J31_Second gets the new value, not the old one.
                Me.m_J31_Second = Value
                ' Set before the event so handlers already see the record as changed. The setters
                ' only ever set it to True.
                m_Changed = True

                ' The name passed here must match the property name exactly, because bound screens
                ' refresh by that string. Renaming a property without updating its string leaves
                ' the screen showing a stale value. RaiseEvent does nothing when no handler is
                ' attached. If a handler throws, the exception leaves the setter after the value
                ' is stored and m_Changed is set, and ReCalculate is skipped for this change.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J31_Second"))
                ' While the flag is set, the setter still stores the value, marks the record and
                ' raises the event, but starts no further recalculation. Cell writes made during a
                ' recalculation therefore cannot start a nested one.
                If Not IsBusyInCalculating Then
                    ' Runs after the event, so handlers see the new input before any
                    ' recalculation. A handler that assigns another cell on this object runs that
                    ' setter first, and if no recalculation is running, that setter starts one
                    ' before this line is reached.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' J32_Second is one of the two values added into the closing J35_Second. ReCalculate reads it
    ''' but never writes it, so it holds whatever was last assigned. Example: with J31_Second 100,
    ''' J32_Second 40, J33_Second 10 and J34_Second 5, J35_Second becomes 140 - 15 = 125, which the
    ''' same pass copies into J31_Third.
    ''' </summary>
    Public Property J32_Second() As Double
        Get
            Return Me.m_J32_Second
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J32_Second = Value) Then
                Me.m_J32_Second = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J32_Second"))
                If Not IsBusyInCalculating Then
                    ' ReCalculate rebuilds every group from the First one forward. Changing this
                    ' one input therefore recomputes J35_Second and then every later J3 opening
                    ' and closing down to J35_Sixth, not just this group.
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Subtracted from the J3 row of the Second group. If no other input changes, raising it by 10
    ''' lowers J35_Second by 10. Through the carried openings it also lowers J31_Third to J31_Sixth
    ''' and every later J3 closing by the same 10.
    ''' </summary>
    Public Property J33_Second() As Double
        Get
            Return Me.m_J33_Second
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J33_Second = Value) Then
                Me.m_J33_Second = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J33_Second"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' J33_Second and J34_Second enter the closing only as their sum. Moving 5 from one to the
    ''' other leaves every closing where it was. Each of the two assignments still marks the record
    ''' changed, raises its own event and runs a pass, and the pass in between briefly moves the
    ''' closings.
    ''' </summary>
    Public Property J34_Second() As Double
        Get
            Return Me.m_J34_Second
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J34_Second = Value) Then
                Me.m_J34_Second = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J34_Second"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' J35_Second is a result that ReCalculate writes from the other four J3 cells of the Second
    ''' group. A different value assigned from outside is stored and announced. The pass it starts
    ''' then replaces it with the computed value. A bound screen therefore sees two change events,
    ''' and the computed value is the one that stays.
    ''' </summary>
    Public Property J35_Second() As Double
        Get
            Return Me.m_J35_Second
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J35_Second = Value) Then
                Me.m_J35_Second = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J35_Second"))
                ' When ReCalculate itself assigns this cell, the flag is set and this branch is
                ' skipped. ReCalculate then reads the new J35_Second in its next step to fill
                ' J31_Third.
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' J11_Third is an opening cell: ReCalculate copies J15_Second into it before computing
    ''' J15_Third. Suppose 0 is assigned from outside while J15_Second is 80. The 0 is stored, and
    ''' the pass it starts overwrites it with 80, so a hand-entered opening does not stay.
    ''' </summary>
    Public Property J11_Third() As Double
        Get
            Return Me.m_J11_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J11_Third = Value) Then
                Me.m_J11_Third = Value
                m_Changed = True

                ' During a pass, this event fires only when the carried closing differs from the
                ' stored opening. An edit in the First group therefore raises events on later
                ' openings only where the carried value actually moves.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J11_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Besides the carried opening, this is the only value added to the J1 row of the Third group.
    ''' Example: J11_Third 80 and J12_Third 20, with J13_Third 30 and J14_Third 0, give J15_Third =
    ''' 100 - 30 = 70.
    ''' </summary>
    Public Property J12_Third() As Double
        Get
            Return Me.m_J12_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J12_Third = Value) Then
                Me.m_J12_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J12_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Subtracted. If J13_Third and J14_Third together exceed the opening plus J12_Third, J15_Third
    ''' goes negative. The setter accepts that, and the negative closing is reported only later, by
    ''' Validate, under the name Part J 1.5.
    ''' </summary>
    Public Property J13_Third() As Double
        Get
            Return Me.m_J13_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J13_Third = Value) Then
                Me.m_J13_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J13_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J14_Third() As Double
        Get
            Return Me.m_J14_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J14_Third = Value) Then
                Me.m_J14_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J14_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Result cell for the J1 row of the Third group. ReCalculate writes it and then copies it into
    ''' J11_Fourth, so it is both an output here and the source of the next group's opening.
    ''' </summary>
    Public Property J15_Third() As Double
        Get
            Return Me.m_J15_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J15_Third = Value) Then
                Me.m_J15_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J15_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Opening of the J2 row, copied from J25_Second. The J1, J2, J3 and J4 rows never feed one
    ''' another; each carries only its own closing forward. Changing a J1 cell therefore leaves
    ''' every J2 value where it was. ReCalculate still reassigns these cells, but the equality check
    ''' keeps those assignments silent.
    ''' </summary>
    Public Property J21_Third() As Double
        Get
            Return Me.m_J21_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J21_Third = Value) Then
                Me.m_J21_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J21_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J22_Third() As Double
        Get
            Return Me.m_J22_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J22_Third = Value) Then
                Me.m_J22_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J22_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J23_Third() As Double
        Get
            Return Me.m_J23_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J23_Third = Value) Then
                Me.m_J23_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J23_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J24_Third() As Double
        Get
            Return Me.m_J24_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J24_Third = Value) Then
                Me.m_J24_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J24_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Computed from J21_Third to J24_Third. Example: opening 50, J22_Third 25, J23_Third 10 and
    ''' J24_Third 15 give (50 + 25) - (10 + 15) = 50. That is the value J21_Fourth holds after the
    ''' same pass.
    ''' </summary>
    Public Property J25_Third() As Double
        Get
            Return Me.m_J25_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J25_Third = Value) Then
                Me.m_J25_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J25_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Opening of the J3 row, filled from J35_Second by ReCalculate. Double arithmetic does not
    ''' throw on overflow, so a carried closing that has become infinite is copied here unchanged.
    ''' The later closings of the row then stay infinite, or become NaN if a subtracted cell is
    ''' infinite with the same sign.
    ''' </summary>
    Public Property J31_Third() As Double
        Get
            Return Me.m_J31_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J31_Third = Value) Then
                Me.m_J31_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J31_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Added input of the J3 row. Each change to an input like this one starts a full pass over all
    ''' four rows and six groups, 44 assignments in all. Only the cells whose value moves raise
    ''' events.
    ''' </summary>
    Public Property J32_Third() As Double
        Get
            Return Me.m_J32_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J32_Third = Value) Then
                Me.m_J32_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J32_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J33_Third() As Double
        Get
            Return Me.m_J33_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J33_Third = Value) Then
                Me.m_J33_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J33_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J34_Third() As Double
        Get
            Return Me.m_J34_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J34_Third = Value) Then
                Me.m_J34_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J34_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Computed closing of the Third-group J3 row, which the same pass then carries into
    ''' J31_Fourth.
    ''' </summary>
    Public Property J35_Third() As Double
        Get
            Return Me.m_J35_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J35_Third = Value) Then
                Me.m_J35_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J35_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Opening copied from J15_Third. Each pass that moves this opening also sets m_Changed through
    ''' this setter. The record therefore counts as changed through derived cells too, not only
    ''' through edited inputs.
    ''' </summary>
    Public Property J11_Fourth() As Double
        Get
            Return Me.m_J11_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J11_Fourth = Value) Then
                Me.m_J11_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J11_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Added input. Example: J11_Fourth is 70, carried from the Third-group example. With
    ''' J12_Fourth 0, J13_Fourth 20 and J14_Fourth 5, J15_Fourth = 70 - 25 = 45.
    ''' </summary>
    Public Property J12_Fourth() As Double
        Get
            Return Me.m_J12_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J12_Fourth = Value) Then
                Me.m_J12_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J12_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J13_Fourth() As Double
        Get
            Return Me.m_J13_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J13_Fourth = Value) Then
                Me.m_J13_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J13_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Subtracted alongside J13_Fourth. A negative value entered here acts as an addition, since no
    ''' setter puts a bound on the sign of an input.
    ''' </summary>
    Public Property J14_Fourth() As Double
        Get
            Return Me.m_J14_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J14_Fourth = Value) Then
                Me.m_J14_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J14_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Result cell, which the pass copies into J11_Fifth. Read right after an input is assigned, it
    ''' holds the updated value only when that assignment happened outside a running pass. Inside a
    ''' pass the setter skips ReCalculate, and this cell is brought up to date only if the outer
    ''' pass has not yet gone past it.
    ''' </summary>
    Public Property J15_Fourth() As Double
        Get
            Return Me.m_J15_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J15_Fourth = Value) Then
                Me.m_J15_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J15_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Opening of the J2 row, carried from J25_Third. Like every J2 opening from Second to Sixth,
    ''' it depends on all earlier J2 inputs back to the First group.
    ''' </summary>
    Public Property J21_Fourth() As Double
        Get
            Return Me.m_J21_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J21_Fourth = Value) Then
                Me.m_J21_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J21_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J22_Fourth() As Double
        Get
            Return Me.m_J22_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J22_Fourth = Value) Then
                Me.m_J22_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J22_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Subtracted. Take J21_Fourth 50 (from the Third-group J2 example), J22_Fourth 0, J23_Fourth
    ''' 60 and J24_Fourth 0. J25_Fourth becomes -10, which Validate later reports under Part J 2.5.
    ''' The same -10 is carried as the opening J21_Fifth.
    ''' </summary>
    Public Property J23_Fourth() As Double
        Get
            Return Me.m_J23_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J23_Fourth = Value) Then
                Me.m_J23_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J23_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J24_Fourth() As Double
        Get
            Return Me.m_J24_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J24_Fourth = Value) Then
                Me.m_J24_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J24_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J25_Fourth() As Double
        Get
            Return Me.m_J25_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J25_Fourth = Value) Then
                Me.m_J25_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J25_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Opening of the J3 row, carried from J35_Third. Like every J3 opening from Second to Sixth,
    ''' it depends on all earlier J3 inputs back to the First group.
    ''' </summary>
    Public Property J31_Fourth() As Double
        Get
            Return Me.m_J31_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J31_Fourth = Value) Then
                Me.m_J31_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J31_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J32_Fourth() As Double
        Get
            Return Me.m_J32_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J32_Fourth = Value) Then
                Me.m_J32_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J32_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J33_Fourth() As Double
        Get
            Return Me.m_J33_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J33_Fourth = Value) Then
                Me.m_J33_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J33_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J34_Fourth() As Double
        Get
            Return Me.m_J34_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J34_Fourth = Value) Then
                Me.m_J34_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J34_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J35_Fourth() As Double
        Get
            Return Me.m_J35_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J35_Fourth = Value) Then
                Me.m_J35_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J35_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Carried from J15_Fourth. In the Fourth-group example that is 45, which this cell holds after
    ''' that pass.
    ''' </summary>
    Public Property J11_Fifth() As Double
        Get
            Return Me.m_J11_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J11_Fifth = Value) Then
                Me.m_J11_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J11_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J12_Fifth() As Double
        Get
            Return Me.m_J12_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J12_Fifth = Value) Then
                Me.m_J12_Fifth = Value
                m_Changed = True

                ' Raised before ReCalculate. A handler that reads J15_Fifth at this point gets the
                ' closing from before this edit. The updated closing arrives with its own event
                ' during the pass.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J12_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Subtracted input of the J1 row. Later groups start from carried closings, so an amount
    ''' entered here lowers J15_Fifth, and then J11_Sixth and J15_Sixth, by the same amount when
    ''' nothing else changes.
    ''' </summary>
    Public Property J13_Fifth() As Double
        Get
            Return Me.m_J13_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J13_Fifth = Value) Then
                Me.m_J13_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J13_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J14_Fifth() As Double
        Get
            Return Me.m_J14_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J14_Fifth = Value) Then
                Me.m_J14_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J14_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J15_Fifth() As Double
        Get
            Return Me.m_J15_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J15_Fifth = Value) Then
                Me.m_J15_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J15_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Carried from J25_Fourth, so a negative closing there arrives here as a negative opening. The
    ''' setter stores it as it is, and J25_Fifth starts from it.
    ''' </summary>
    Public Property J21_Fifth() As Double
        Get
            Return Me.m_J21_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J21_Fifth = Value) Then
                Me.m_J21_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J21_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Added input. In the Fourth-group example the carried opening is -10. With J23_Fifth and
    ''' J24_Fifth at 0, a J22_Fifth of at least 10 is needed just to bring J25_Fifth back to zero.
    ''' </summary>
    Public Property J22_Fifth() As Double
        Get
            Return Me.m_J22_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J22_Fifth = Value) Then
                Me.m_J22_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J22_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J23_Fifth() As Double
        Get
            Return Me.m_J23_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J23_Fifth = Value) Then
                Me.m_J23_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J23_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J24_Fifth() As Double
        Get
            Return Me.m_J24_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J24_Fifth = Value) Then
                Me.m_J24_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J24_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J25_Fifth() As Double
        Get
            Return Me.m_J25_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J25_Fifth = Value) Then
                Me.m_J25_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J25_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J31_Fifth() As Double
        Get
            Return Me.m_J31_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J31_Fifth = Value) Then
                Me.m_J31_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J31_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J32_Fifth() As Double
        Get
            Return Me.m_J32_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J32_Fifth = Value) Then
                Me.m_J32_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J32_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J33_Fifth() As Double
        Get
            Return Me.m_J33_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J33_Fifth = Value) Then
                Me.m_J33_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J33_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J34_Fifth() As Double
        Get
            Return Me.m_J34_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J34_Fifth = Value) Then
                Me.m_J34_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J34_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J35_Fifth() As Double
        Get
            Return Me.m_J35_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J35_Fifth = Value) Then
                Me.m_J35_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J35_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Opening of the last J1 group, carried from J15_Fifth. It is overwritten by each pass like
    ''' the other openings.
    ''' </summary>
    Public Property J11_Sixth() As Double
        Get
            Return Me.m_J11_Sixth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J11_Sixth = Value) Then
                Me.m_J11_Sixth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J11_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J12_Sixth() As Double
        Get
            Return Me.m_J12_Sixth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J12_Sixth = Value) Then
                Me.m_J12_Sixth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J12_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J13_Sixth() As Double
        Get
            Return Me.m_J13_Sixth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J13_Sixth = Value) Then
                Me.m_J13_Sixth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J13_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Subtracted input of the last group. It affects only J15_Sixth, because nothing is carried
    ''' beyond the Sixth group.
    ''' </summary>
    Public Property J14_Sixth() As Double
        Get
            Return Me.m_J14_Sixth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J14_Sixth = Value) Then
                Me.m_J14_Sixth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J14_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' J15_Sixth is the last closing of the J1 row, and nothing in ReCalculate reads it afterwards.
    ''' Validate checks it together with the other five J1 closings.
    ''' </summary>
    Public Property J15_Sixth() As Double
        Get
            Return Me.m_J15_Sixth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J15_Sixth = Value) Then
                Me.m_J15_Sixth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J15_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Opening of the last J2 group, carried from J25_Fifth.
    ''' </summary>
    Public Property J21_Sixth() As Double
        Get
            Return Me.m_J21_Sixth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J21_Sixth = Value) Then
                Me.m_J21_Sixth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J21_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J22_Sixth() As Double
        Get
            Return Me.m_J22_Sixth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J22_Sixth = Value) Then
                Me.m_J22_Sixth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J22_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Closing of the J3 row for the Sixth group, written by ReCalculate from J31_Sixth to
    ''' J34_Sixth like the other J3 closings. Nothing here carries it further, and Validate reads it
    ''' as the last entry of the Part J 3.5 row.
    ''' </summary>
    Public Property J35_Sixth() As Double
        Get
            Return Me.m_J35_Sixth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J35_Sixth = Value) Then
                Me.m_J35_Sixth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J35_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' ReCalculate never writes J41_First, unlike the J4 openings of later groups. This is where
    ''' the J4 row's starting value is entered. Every J41 from Second to Sixth derives from it
    ''' through the chain of J44 closings.
    ''' </summary>
    Public Property J41_First() As Double
        Get
            Return Me.m_J41_First
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J41_First = Value) Then
                Me.m_J41_First = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J41_First"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Opening of the J4 row, carried from J44_First. In the J42_First example that is 180, giving
    ''' J44_Second = 180 + J42_Second - J43_Second.
    ''' </summary>
    Public Property J41_Second() As Double
        Get
            Return Me.m_J41_Second
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J41_Second = Value) Then
                Me.m_J41_Second = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J41_Second"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J41_Third() As Double
        Get
            Return Me.m_J41_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J41_Third = Value) Then
                Me.m_J41_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J41_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J41_Fourth() As Double
        Get
            Return Me.m_J41_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J41_Fourth = Value) Then
                Me.m_J41_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J41_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J41_Fifth() As Double
        Get
            Return Me.m_J41_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J41_Fifth = Value) Then
                Me.m_J41_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J41_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last carried J4 opening, copied from J44_Fifth.
    ''' </summary>
    Public Property J41_Sixth() As Double
        Get
            Return Me.m_J41_Sixth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J41_Sixth = Value) Then
                Me.m_J41_Sixth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J41_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' J42 is the only added input of the J4 row, and the row has a single subtracted cell.
    ''' Example: J41_First 200, J42_First 50 and J43_First 70 give J44_First = 250 - 70 = 180. That
    ''' 180 is carried into J41_Second.
    ''' </summary>
    Public Property J42_First() As Double
        Get
            Return Me.m_J42_First
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J42_First = Value) Then
                Me.m_J42_First = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J42_First"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J42_Second() As Double
        Get
            Return Me.m_J42_Second
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J42_Second = Value) Then
                Me.m_J42_Second = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J42_Second"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J42_Third() As Double
        Get
            Return Me.m_J42_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J42_Third = Value) Then
                Me.m_J42_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J42_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J42_Fourth() As Double
        Get
            Return Me.m_J42_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J42_Fourth = Value) Then
                Me.m_J42_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J42_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J42_Fifth() As Double
        Get
            Return Me.m_J42_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J42_Fifth = Value) Then
                Me.m_J42_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J42_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J42_Sixth() As Double
        Get
            Return Me.m_J42_Sixth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J42_Sixth = Value) Then
                Me.m_J42_Sixth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J42_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Subtracted. A J43_First larger than J41_First plus J42_First makes J44_First negative.
    ''' Because the openings carry that value, every later J44 stays negative unless later J42
    ''' inputs lift it back to zero or above.
    ''' </summary>
    Public Property J43_First() As Double
        Get
            Return Me.m_J43_First
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J43_First = Value) Then
                Me.m_J43_First = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J43_First"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Subtracted from the Second-group J4 row. With all else unchanged, raising it by 30 lowers
    ''' J44_Second and every later J44 by 30.
    ''' </summary>
    Public Property J43_Second() As Double
        Get
            Return Me.m_J43_Second
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J43_Second = Value) Then
                Me.m_J43_Second = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J43_Second"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J43_Third() As Double
        Get
            Return Me.m_J43_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J43_Third = Value) Then
                Me.m_J43_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J43_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' The J4 row has only one subtracted cell, so a J43_Fourth of 0 leaves J44_Fourth equal to
    ''' J41_Fourth plus J42_Fourth.
    ''' </summary>
    Public Property J43_Fourth() As Double
        Get
            Return Me.m_J43_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J43_Fourth = Value) Then
                Me.m_J43_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J43_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J43_Fifth() As Double
        Get
            Return Me.m_J43_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J43_Fifth = Value) Then
                Me.m_J43_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J43_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J43_Sixth() As Double
        Get
            Return Me.m_J43_Sixth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J43_Sixth = Value) Then
                Me.m_J43_Sixth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J43_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Result cell of the J4 row. Its closing uses cell number 4 rather than 5, which is why
    ''' Validate labels this row Part J 4.4. An outside assignment is replaced by the pass it
    ''' starts.
    ''' </summary>
    Public Property J44_First() As Double
        Get
            Return Me.m_J44_First
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J44_First = Value) Then
                Me.m_J44_First = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J44_First"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Result of the Second-group J4 row. A direct assignment is replaced by the computed value,
    ''' which the same pass then copies into J41_Third.
    ''' </summary>
    Public Property J44_Second() As Double
        Get
            Return Me.m_J44_Second
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J44_Second = Value) Then
                Me.m_J44_Second = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J44_Second"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J44_Third() As Double
        Get
            Return Me.m_J44_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J44_Third = Value) Then
                Me.m_J44_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J44_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J44_Fourth() As Double
        Get
            Return Me.m_J44_Fourth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J44_Fourth = Value) Then
                Me.m_J44_Fourth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J44_Fourth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J44_Fifth() As Double
        Get
            Return Me.m_J44_Fifth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J44_Fifth = Value) Then
                Me.m_J44_Fifth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J44_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last J4 closing. Validate reads it as the sixth entry of the Part J 4.4 row.
    ''' </summary>
    Public Property J44_Sixth() As Double
        Get
            Return Me.m_J44_Sixth
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J44_Sixth = Value) Then
                Me.m_J44_Sixth = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J44_Sixth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' The list Validate fills. Validate clears and refills the instance held here rather than
    ''' replacing it, so a grid bound to this list stays attached. A list assigned through this
    ''' setter is emptied by the next Validate, and assigning Nothing makes Validate create a fresh
    ''' one.
    ''' </summary>
    Public Property ErrorMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Validate touches only ErrorMessages, and nothing in this file adds to or clears this list,
    ''' so whatever is stored here stays as assigned.
    ''' </summary>
    Public Property WarningMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Closing balances as the screen captions give them: J1.5 = (J1.1 + J1.2) - (J1.3 + J1.4),
    ''' J2.5 and J3.5 likewise, J4.4 = (J4.1 + J4.2) - J4.3. Each month's opening balance (the
    ''' read-only boxes Second to Sixth) is the previous month's closing balance.
    ''' </summary>
    Public Sub ReCalculate()
        ' Returns at once when a pass is already running. That covers assignments made by setters
        ' during the pass. It also covers a direct call made from inside a PropertyChanged handler
        ' raised mid-pass, such as the one Validate makes. Such a call does nothing, and the outer
        ' pass finishes the work.
        If IsBusyInCalculating Then
            Exit Sub
        End If
        ' Set before the first assignment below. Each of those assignments goes through a property
        ' setter that checks this flag, so none of them starts another pass.
        IsBusyInCalculating = True
        ' Wraps the whole chain so that the Finally block clears the flag, even when a handler
        ' raised by one of the setters throws.
        Try
            ' The First group has no carried opening: J11_First, J21_First, J31_First and
            ' J41_First are read as they stand, and only the closings are written. Example: 100,
            ' 30, 20 and 10 give J15_First = 130 - 30 = 100.
            J15_First = (J11_First + J12_First) - (J13_First + J14_First)
            J25_First = (J21_First + J22_First) - (J23_First + J24_First)
            J35_First = (J31_First + J32_First) - (J33_First + J34_First)
            ' With J41_First 200, J42_First 0 and J43_First 50, J44_First becomes 150.
            J44_First = (J41_First + J42_First) - J43_First

            ' Each group copies the previous group's four closings into its openings before
            ' computing its own closings. Reversing these two steps would compute from the
            ' openings left by the last pass, leaving the closings one pass behind.
            J11_Second = J15_First
            J21_Second = J25_First
            J31_Second = J35_First
            J41_Second = J44_First
            ' Reads J11_Second, written just above. Continuing the First-group example, J11_Second
            ' 100 with J12_Second 40, J13_Second 0 and J14_Second 15 gives J15_Second = 140 - 15 =
            ' 125.
            J15_Second = (J11_Second + J12_Second) - (J13_Second + J14_Second)
            J25_Second = (J21_Second + J22_Second) - (J23_Second + J24_Second)
            J35_Second = (J31_Second + J32_Second) - (J33_Second + J34_Second)
            J44_Second = (J41_Second + J42_Second) - J43_Second

            ' The chain runs strictly from First to Sixth, so a change in any First-group cell
            ' reaches all five later groups within this one pass.
            J11_Third = J15_Second
            J21_Third = J25_Second
            J31_Third = J35_Second
            J41_Third = J44_Second
            J15_Third = (J11_Third + J12_Third) - (J13_Third + J14_Third)
            J25_Third = (J21_Third + J22_Third) - (J23_Third + J24_Third)
            J35_Third = (J31_Third + J32_Third) - (J33_Third + J34_Third)
            J44_Third = (J41_Third + J42_Third) - J43_Third

            ' The Fourth group is built exactly as the Third, from the Third group's closings.
            J11_Fourth = J15_Third
            J21_Fourth = J25_Third
            J31_Fourth = J35_Third
            J41_Fourth = J44_Third
            J15_Fourth = (J11_Fourth + J12_Fourth) - (J13_Fourth + J14_Fourth)
            J25_Fourth = (J21_Fourth + J22_Fourth) - (J23_Fourth + J24_Fourth)
            J35_Fourth = (J31_Fourth + J32_Fourth) - (J33_Fourth + J34_Fourth)
            J44_Fourth = (J41_Fourth + J42_Fourth) - J43_Fourth

            ' Assignments raise PropertyChanged only for cells whose value moves. After an edit in
            ' the Fifth group, those are the Fifth and Sixth groups' results. Earlier groups are
            ' reassigned the values they already hold.
            J11_Fifth = J15_Fourth
            J21_Fifth = J25_Fourth
            J31_Fifth = J35_Fourth
            J41_Fifth = J44_Fourth
            J15_Fifth = (J11_Fifth + J12_Fifth) - (J13_Fifth + J14_Fifth)
            J25_Fifth = (J21_Fifth + J22_Fifth) - (J23_Fifth + J24_Fifth)
            J35_Fifth = (J31_Fifth + J32_Fifth) - (J33_Fifth + J34_Fifth)
            J44_Fifth = (J41_Fifth + J42_Fifth) - J43_Fifth

            ' Sixth and last group. Its closings are computed but carried nowhere, so they end the
            ' chain.
            J11_Sixth = J15_Fifth
            J21_Sixth = J25_Fifth
            J31_Sixth = J35_Fifth
            J41_Sixth = J44_Fifth
            J15_Sixth = (J11_Sixth + J12_Sixth) - (J13_Sixth + J14_Sixth)
            J25_Sixth = (J21_Sixth + J22_Sixth) - (J23_Sixth + J24_Sixth)
            J35_Sixth = (J31_Sixth + J32_Sixth) - (J33_Sixth + J34_Sixth)
            J44_Sixth = (J41_Sixth + J42_Sixth) - J43_Sixth

        Catch ex As Exception
            ' An exception thrown at any step, including one from a PropertyChanged handler raised
            ' by a setter, is shown in a message box and swallowed. The steps after it do not run,
            ' so cells later in the chain keep their values from before this pass while earlier
            ' ones are already updated. The caller gets no sign of the failure.
            MsgBox(ex.Message)
        Finally
            ' Cleared on every exit path. If it stayed True, no setter would start a recalculation
            ' again, and every later ReCalculate call would return immediately.
            IsBusyInCalculating = False
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds ErrorMessages and returns True when no closing balance of Part J is negative.
    ''' </summary>
    Friend Function Validate() As Boolean
        ' An exception in any step below is shown in a message box and reported as a failed
        ' validation by returning False.
        Try
            ' Messages are collected here first and copied into m_ErrorMessages only after every
            ' row has been checked. Bound views therefore see the list cleared and refilled in one
            ' stretch.
            Dim lst As New System.Collections.Generic.List(Of clsValidateInfo)
            Dim strMessage As String = ""

            ' Brings all closings up to date before they are read. If Validate is reached while a
            ' pass is already running, this call returns immediately, and the checks below see the
            ' values as they stand mid-pass.
            ReCalculate()

            Dim closings() As Double
            ' Labels for the four closing rows, in the same order as rows below. Index i picks
            ' both the label and the row, so the two arrays must stay aligned.
            Dim names() As String = {"Part J 1.5", "Part J 2.5", "Part J 3.5", "Part J 4.4"}
            ' One array per closing row, six entries each, from First to Sixth. The Double values
            ' are copied here, so the check runs on a snapshot taken right after the
            ' recalculation.
            Dim rows()() As Double = { _
                New Double() {J15_First, J15_Second, J15_Third, J15_Fourth, J15_Fifth, J15_Sixth}, _
                New Double() {J25_First, J25_Second, J25_Third, J25_Fourth, J25_Fifth, J25_Sixth}, _
                New Double() {J35_First, J35_Second, J35_Third, J35_Fourth, J35_Fifth, J35_Sixth}, _
                New Double() {J44_First, J44_Second, J44_Third, J44_Fourth, J44_Fifth, J44_Sixth}}
            For i As Integer = 0 To rows.Length - 1
                closings = rows(i)
                ' Any negative closing in a row produces one message for that row, however many of
                ' its groups are negative. Example: J25_Third = -5 and J25_Fourth = -3 give a
                ' single message named Part J 2.5. The test is strictly less than zero, so 0, -0.0
                ' and NaN all pass.
                If closings.Any(Function(d) d < 0) Then
                    ' Every message carries this same text, so only the row name tells them apart.
                    strMessage = "Closing balance of CENVAT credit can not be Negative."
                    ' One entry per failing row, so at most four entries are added in a run.
                    lst.Add(New clsValidateInfo(Me, names(i), strMessage, ValidationResultType.Error))
                End If
            Next

            ' Creates the list on first use. ErrorMessages can be Nothing until Validate has run
            ' once, unless a list was assigned from outside.
            If m_ErrorMessages Is Nothing Then m_ErrorMessages = New System.ComponentModel.BindingList(Of clsValidateInfo)
            ' Clearing first drops messages from an earlier run, so a row fixed since then no
            ' longer appears.
            m_ErrorMessages.Clear()
            For Each rs1 As clsValidateInfo In lst
                m_ErrorMessages.Add(rs1)
            Next
            ' True exactly when no row produced a message, that is, when each of the 24 closings
            ' is zero or above, or NaN.
            Return lst.Count = 0
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failure counts as invalid. If the exception came before the Clear, m_ErrorMessages
            ' is left as it was; if it came while copying, the list may be only partly filled.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The event raised by every setter, with Me as sender and the property name as argument. This
    ''' is the member INotifyPropertyChanged requires, and it is what lets Windows Forms bindings
    ''' pick up changes to the cells. Handlers run synchronously on the thread that assigned the
    ''' cell, before ReCalculate is called.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

End Class
