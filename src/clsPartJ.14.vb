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
                    ReCalculate()
                End If
            End If
        End Set
    End Property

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

    Public Property J35_Second() As Double
        Get
            Return Me.m_J35_Second
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J35_Second = Value) Then
                Me.m_J35_Second = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J35_Second"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J11_Third() As Double
        Get
            Return Me.m_J11_Third
        End Get
        Set(ByVal Value As Double)
            If Not (Me.m_J11_Third = Value) Then
                Me.m_J11_Third = Value
                m_Changed = True

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J11_Third"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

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

                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J12_Fifth"))
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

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
    ''' The event raised by every setter, with Me as sender and the property name as argument. This
    ''' is the member INotifyPropertyChanged requires, and it is what lets Windows Forms bindings
    ''' pick up changes to the cells. Handlers run synchronously on the thread that assigned the
    ''' cell, before ReCalculate is called.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

End Class
