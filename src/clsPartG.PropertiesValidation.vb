Imports System.ComponentModel

Partial Public Class clsPartG
    Implements INotifyPropertyChanged

#Region "Properties"
    ' Rows G12, G16 and G21, and every Total column, are sums worked out by ReCalculate. The
    ' other cells are entered by the user or filled in by the interest, penalty and late fee
    ' calculators (G8, G9, G10).
    Private m_G1_First As Double
    ''' <summary>
    ''' Row 1, column First. ReCalculate adds it into the column sum G12_First and the row total
    ''' G1_Total. Every Double cell in this class repeats this setter, so the step comments below
    ''' apply to all of them.
    ''' </summary>
    Public Property G1_First As Double
        Get
            Return m_G1_First
        End Get
        Set(ByVal value As Double)
            ' Only a real change goes on. Assigning the value already held raises no event, leaves
            ' Changed alone and skips the recalculation. For Double, NaN never equals itself, so
            ' assigning NaN counts as a change every time.
            If m_G1_First <> value Then
                ' The field is stored before the event and the recalculation, so handlers and
                ' ReCalculate read the new value through the getter.
                m_G1_First = value
                ' Any real change marks the object as edited for the Changed property. No setter
                ' here resets the flag.
                m_Changed = True
                ' The event is raised synchronously, before the sums are refreshed, so a handler
                ' that reads G12_First or G1_Total at this moment still sees the old sums. Their
                ' own events follow when ReCalculate assigns them. An exception from a handler
                ' leaves the setter here, and ReCalculate is not called.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G1_First"))
                ' When ReCalculate itself makes this assignment the flag is set, so writing a sum
                ' does not start another pass. A user edit recomputes all 21 rows. Example:
                ' G1_First going from 0 to 100, with the rest of row 1 zero and G2_First at 50,
                ' gives G12_First 150, G1_Total 100 and G12_Total 150.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G1_Second As Double
    ''' <summary>
    ''' Adds into G12_Second and G1_Total. First and Second are the two cell columns that Validate
    ''' range-checks whatever the return period.
    ''' </summary>
    Public Property G1_Second As Double
        Get
            Return m_G1_Second
        End Get
        Set(ByVal value As Double)
            If m_G1_Second <> value Then
                m_G1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G1_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G1_Third As Double
    ''' <summary>
    ''' Adds into G12_Third and G1_Total. Validate skips Third to Sixth unless ReturnUnitPeriod is
    ''' Monthly, but ReCalculate always sums them, so a value left here on another period still
    ''' reaches both sums without being checked.
    ''' </summary>
    Public Property G1_Third As Double
        Get
            Return m_G1_Third
        End Get
        Set(ByVal value As Double)
            If m_G1_Third <> value Then
                m_G1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G1_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G1_Fourth As Double
    ''' <summary>
    ''' Adds into G12_Fourth and G1_Total. Like Third, it is range-checked only on monthly returns.
    ''' </summary>
    Public Property G1_Fourth As Double
        Get
            Return m_G1_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G1_Fourth <> value Then
                m_G1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G1_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G1_Fifth As Double
    ''' <summary>
    ''' Adds into G12_Fifth and G1_Total. A negative value here is reported as "G1 Row Fifth", but
    ''' only on monthly returns.
    ''' </summary>
    Public Property G1_Fifth As Double
        Get
            Return m_G1_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G1_Fifth <> value Then
                m_G1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G1_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G1_Sixth As Double
    ''' <summary>
    ''' Adds into G12_Sixth and G1_Total. It is the last of the six cells that ReCalculate adds
    ''' across each row.
    ''' </summary>
    Public Property G1_Sixth As Double
        Get
            Return m_G1_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G1_Sixth <> value Then
                m_G1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G1_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G1_Total As Double
    ''' <summary>
    ''' ReCalculate writes this as the sum of the six G1 cells. An assignment from outside goes
    ''' through the setter, which then calls ReCalculate and puts the row sum back. Example: with
    ''' row 1 summing to 100, assigning 7 raises PropertyChanged with 7 and then again with 100, and
    ''' Changed stays True.
    ''' </summary>
    Public Property G1_Total As Double
        Get
            Return m_G1_Total
        End Get
        Set(ByVal value As Double)
            If m_G1_Total <> value Then
                m_G1_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G1_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G2_First As Double
    ''' <summary>
    ''' Row 2 follows the row 1 pattern. G2_First goes into G12_First down the column and into
    ''' G2_Total across the row.
    ''' </summary>
    Public Property G2_First As Double
        Get
            Return m_G2_First
        End Get
        Set(ByVal value As Double)
            If m_G2_First <> value Then
                m_G2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G2_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G2_Second As Double
    ''' <summary>
    ''' Adds into G12_Second and G2_Total. Validate names a failure here "G2 Row Second".
    ''' </summary>
    Public Property G2_Second As Double
        Get
            Return m_G2_Second
        End Get
        Set(ByVal value As Double)
            If m_G2_Second <> value Then
                m_G2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G2_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G2_Third As Double
    ''' <summary>
    ''' Adds into G12_Third and G2_Total. It is range-checked only when ReturnUnitPeriod is Monthly.
    ''' </summary>
    Public Property G2_Third As Double
        Get
            Return m_G2_Third
        End Get
        Set(ByVal value As Double)
            If m_G2_Third <> value Then
                m_G2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G2_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G2_Fourth As Double
    ''' <summary>
    ''' Adds into G12_Fourth and G2_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G2_Fourth As Double
        Get
            Return m_G2_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G2_Fourth <> value Then
                m_G2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G2_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G2_Fifth As Double
    ''' <summary>
    ''' Adds into G12_Fifth and G2_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G2_Fifth As Double
        Get
            Return m_G2_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G2_Fifth <> value Then
                m_G2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G2_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G2_Sixth As Double
    ''' <summary>
    ''' Adds into G12_Sixth and G2_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G2_Sixth As Double
        Get
            Return m_G2_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G2_Sixth <> value Then
                m_G2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G2_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G2_Total As Double
    ''' <summary>
    ''' The sum of the six G2 cells, rewritten on every pass. No column sum uses it, because
    ''' G12_Total is built from the G12 cells rather than from the row totals.
    ''' </summary>
    Public Property G2_Total As Double
        Get
            Return m_G2_Total
        End Get
        Set(ByVal value As Double)
            If m_G2_Total <> value Then
                m_G2_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G2_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G3_First As Double
    ''' <summary>
    ''' Adds into G12_First and G3_Total. Validate always checks it and reports a negative value as
    ''' "G3 Row First".
    ''' </summary>
    Public Property G3_First As Double
        Get
            Return m_G3_First
        End Get
        Set(ByVal value As Double)
            If m_G3_First <> value Then
                m_G3_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G3_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G3_Second As Double
    ''' <summary>
    ''' Adds into G12_Second and G3_Total. Validate always checks it.
    ''' </summary>
    Public Property G3_Second As Double
        Get
            Return m_G3_Second
        End Get
        Set(ByVal value As Double)
            If m_G3_Second <> value Then
                m_G3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G3_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G3_Third As Double
    ''' <summary>
    ''' Adds into G12_Third and G3_Total. It is not validated on non-monthly returns.
    ''' </summary>
    Public Property G3_Third As Double
        Get
            Return m_G3_Third
        End Get
        Set(ByVal value As Double)
            If m_G3_Third <> value Then
                m_G3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G3_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G3_Fourth As Double
    ''' <summary>
    ''' Adds into G12_Fourth and G3_Total. It is not validated on non-monthly returns.
    ''' </summary>
    Public Property G3_Fourth As Double
        Get
            Return m_G3_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G3_Fourth <> value Then
                m_G3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G3_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G3_Fifth As Double
    ''' <summary>
    ''' Adds into G12_Fifth and G3_Total. It is not validated on non-monthly returns.
    ''' </summary>
    Public Property G3_Fifth As Double
        Get
            Return m_G3_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G3_Fifth <> value Then
                m_G3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G3_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G3_Sixth As Double
    ''' <summary>
    ''' Adds into G12_Sixth and G3_Total. It is not validated on non-monthly returns.
    ''' </summary>
    Public Property G3_Sixth As Double
        Get
            Return m_G3_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G3_Sixth <> value Then
                m_G3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G3_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G3_Total As Double
    ''' <summary>
    ''' The row 3 sum from ReCalculate. Example: G3_First 10 and G3_Sixth 2.5, with the other G3
    ''' cells zero, give 12.5. A direct assignment does not stick, because its setter recalculates.
    ''' </summary>
    Public Property G3_Total As Double
        Get
            Return m_G3_Total
        End Get
        Set(ByVal value As Double)
            If m_G3_Total <> value Then
                m_G3_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G3_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G4_First As Double
    ''' <summary>
    ''' Adds into G12_First and G4_Total. Because of the equality check in the setter, re-entering
    ''' the same amount triggers no recalculation.
    ''' </summary>
    Public Property G4_First As Double
        Get
            Return m_G4_First
        End Get
        Set(ByVal value As Double)
            If m_G4_First <> value Then
                m_G4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G4_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G4_Second As Double
    ''' <summary>
    ''' Adds into G12_Second and G4_Total.
    ''' </summary>
    Public Property G4_Second As Double
        Get
            Return m_G4_Second
        End Get
        Set(ByVal value As Double)
            If m_G4_Second <> value Then
                m_G4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G4_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G4_Third As Double
    ''' <summary>
    ''' Adds into G12_Third and G4_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G4_Third As Double
        Get
            Return m_G4_Third
        End Get
        Set(ByVal value As Double)
            If m_G4_Third <> value Then
                m_G4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G4_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G4_Fourth As Double
    ''' <summary>
    ''' Adds into G12_Fourth and G4_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G4_Fourth As Double
        Get
            Return m_G4_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G4_Fourth <> value Then
                m_G4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G4_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G4_Fifth As Double
    ''' <summary>
    ''' Adds into G12_Fifth and G4_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G4_Fifth As Double
        Get
            Return m_G4_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G4_Fifth <> value Then
                m_G4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G4_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G4_Sixth As Double
    ''' <summary>
    ''' Adds into G12_Sixth and G4_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G4_Sixth As Double
        Get
            Return m_G4_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G4_Sixth <> value Then
                m_G4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G4_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G4_Total As Double
    ''' <summary>
    ''' The row 4 sum, rewritten by every ReCalculate pass. Validate still range-checks it, so six
    ''' valid cells whose sum goes past 13 digits fail here.
    ''' </summary>
    Public Property G4_Total As Double
        Get
            Return m_G4_Total
        End Get
        Set(ByVal value As Double)
            If m_G4_Total <> value Then
                m_G4_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G4_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G5_First As Double
    ''' <summary>
    ''' Adds into G12_First and G5_Total.
    ''' </summary>
    Public Property G5_First As Double
        Get
            Return m_G5_First
        End Get
        Set(ByVal value As Double)
            If m_G5_First <> value Then
                m_G5_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G5_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G5_Second As Double
    ''' <summary>
    ''' Adds into G12_Second and G5_Total.
    ''' </summary>
    Public Property G5_Second As Double
        Get
            Return m_G5_Second
        End Get
        Set(ByVal value As Double)
            If m_G5_Second <> value Then
                m_G5_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G5_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G5_Third As Double
    ''' <summary>
    ''' Adds into G12_Third and G5_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G5_Third As Double
        Get
            Return m_G5_Third
        End Get
        Set(ByVal value As Double)
            If m_G5_Third <> value Then
                m_G5_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G5_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G5_Fourth As Double
    ''' <summary>
    ''' Adds into G12_Fourth and G5_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G5_Fourth As Double
        Get
            Return m_G5_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G5_Fourth <> value Then
                m_G5_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G5_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G5_Fifth As Double
    ''' <summary>
    ''' Adds into G12_Fifth and G5_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G5_Fifth As Double
        Get
            Return m_G5_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G5_Fifth <> value Then
                m_G5_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G5_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G5_Sixth As Double
    ''' <summary>
    ''' Adds into G12_Sixth and G5_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G5_Sixth As Double
        Get
            Return m_G5_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G5_Sixth <> value Then
                m_G5_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G5_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G5_Total As Double
    ''' <summary>
    ''' The row 5 sum from ReCalculate. Its PropertyChanged fires only when the new sum differs from
    ''' the stored one.
    ''' </summary>
    Public Property G5_Total As Double
        Get
            Return m_G5_Total
        End Get
        Set(ByVal value As Double)
            If m_G5_Total <> value Then
                m_G5_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G5_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G6_First As Double
    ''' <summary>
    ''' Adds into G12_First and G6_Total.
    ''' </summary>
    Public Property G6_First As Double
        Get
            Return m_G6_First
        End Get
        Set(ByVal value As Double)
            If m_G6_First <> value Then
                m_G6_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G6_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G6_Second As Double
    ''' <summary>
    ''' Adds into G12_Second and G6_Total.
    ''' </summary>
    Public Property G6_Second As Double
        Get
            Return m_G6_Second
        End Get
        Set(ByVal value As Double)
            If m_G6_Second <> value Then
                m_G6_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G6_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G6_Third As Double
    ''' <summary>
    ''' Adds into G12_Third and G6_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G6_Third As Double
        Get
            Return m_G6_Third
        End Get
        Set(ByVal value As Double)
            If m_G6_Third <> value Then
                m_G6_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G6_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G6_Fourth As Double
    ''' <summary>
    ''' Adds into G12_Fourth and G6_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G6_Fourth As Double
        Get
            Return m_G6_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G6_Fourth <> value Then
                m_G6_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G6_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G6_Fifth As Double
    ''' <summary>
    ''' Adds into G12_Fifth and G6_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G6_Fifth As Double
        Get
            Return m_G6_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G6_Fifth <> value Then
                m_G6_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G6_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G6_Sixth As Double
    ''' <summary>
    ''' Adds into G12_Sixth and G6_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G6_Sixth As Double
        Get
            Return m_G6_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G6_Sixth <> value Then
                m_G6_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G6_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G6_Total As Double
    ''' <summary>
    ''' The row 6 sum. ReCalculate overwrites it on every pass, so edit the G6 cells rather than
    ''' this value.
    ''' </summary>
    Public Property G6_Total As Double
        Get
            Return m_G6_Total
        End Get
        Set(ByVal value As Double)
            If m_G6_Total <> value Then
                m_G6_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G6_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G7_First As Double
    ''' <summary>
    ''' Adds into G12_First and G7_Total.
    ''' </summary>
    Public Property G7_First As Double
        Get
            Return m_G7_First
        End Get
        Set(ByVal value As Double)
            If m_G7_First <> value Then
                m_G7_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G7_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G7_Second As Double
    ''' <summary>
    ''' Adds into G12_Second and G7_Total.
    ''' </summary>
    Public Property G7_Second As Double
        Get
            Return m_G7_Second
        End Get
        Set(ByVal value As Double)
            If m_G7_Second <> value Then
                m_G7_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G7_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G7_Third As Double
    ''' <summary>
    ''' Adds into G12_Third and G7_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G7_Third As Double
        Get
            Return m_G7_Third
        End Get
        Set(ByVal value As Double)
            If m_G7_Third <> value Then
                m_G7_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G7_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G7_Fourth As Double
    ''' <summary>
    ''' Adds into G12_Fourth and G7_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G7_Fourth As Double
        Get
            Return m_G7_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G7_Fourth <> value Then
                m_G7_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G7_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G7_Fifth As Double
    ''' <summary>
    ''' Adds into G12_Fifth and G7_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G7_Fifth As Double
        Get
            Return m_G7_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G7_Fifth <> value Then
                m_G7_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G7_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G7_Sixth As Double
    ''' <summary>
    ''' Adds into G12_Sixth and G7_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G7_Sixth As Double
        Get
            Return m_G7_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G7_Sixth <> value Then
                m_G7_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G7_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G7_Total As Double
    ''' <summary>
    ''' The row 7 sum, recomputed by ReCalculate.
    ''' </summary>
    Public Property G7_Total As Double
        Get
            Return m_G7_Total
        End Get
        Set(ByVal value As Double)
            If m_G7_Total <> value Then
                m_G7_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G7_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G8_First As Double
    ''' <summary>
    ''' Adds into G12_First and G8_Total. Whatever writes it goes through this setter, so each
    ''' differing write recalculates everything.
    ''' </summary>
    Public Property G8_First As Double
        Get
            Return m_G8_First
        End Get
        Set(ByVal value As Double)
            If m_G8_First <> value Then
                m_G8_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G8_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G8_Second As Double
    ''' <summary>
    ''' Adds into G12_Second and G8_Total.
    ''' </summary>
    Public Property G8_Second As Double
        Get
            Return m_G8_Second
        End Get
        Set(ByVal value As Double)
            If m_G8_Second <> value Then
                m_G8_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G8_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G8_Third As Double
    ''' <summary>
    ''' Adds into G12_Third and G8_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G8_Third As Double
        Get
            Return m_G8_Third
        End Get
        Set(ByVal value As Double)
            If m_G8_Third <> value Then
                m_G8_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G8_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G8_Fourth As Double
    ''' <summary>
    ''' Adds into G12_Fourth and G8_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G8_Fourth As Double
        Get
            Return m_G8_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G8_Fourth <> value Then
                m_G8_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G8_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G8_Fifth As Double
    ''' <summary>
    ''' Adds into G12_Fifth and G8_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G8_Fifth As Double
        Get
            Return m_G8_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G8_Fifth <> value Then
                m_G8_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G8_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G8_Sixth As Double
    ''' <summary>
    ''' Adds into G12_Sixth and G8_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G8_Sixth As Double
        Get
            Return m_G8_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G8_Sixth <> value Then
                m_G8_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G8_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G8_Total As Double
    ''' <summary>
    ''' The row 8 sum, recomputed by ReCalculate.
    ''' </summary>
    Public Property G8_Total As Double
        Get
            Return m_G8_Total
        End Get
        Set(ByVal value As Double)
            If m_G8_Total <> value Then
                m_G8_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G8_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G9_First As Double
    ''' <summary>
    ''' Adds into G12_First and G9_Total.
    ''' </summary>
    Public Property G9_First As Double
        Get
            Return m_G9_First
        End Get
        Set(ByVal value As Double)
            If m_G9_First <> value Then
                m_G9_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G9_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G9_Second As Double
    ''' <summary>
    ''' Adds into G12_Second and G9_Total.
    ''' </summary>
    Public Property G9_Second As Double
        Get
            Return m_G9_Second
        End Get
        Set(ByVal value As Double)
            If m_G9_Second <> value Then
                m_G9_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G9_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G9_Third As Double
    ''' <summary>
    ''' Adds into G12_Third and G9_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G9_Third As Double
        Get
            Return m_G9_Third
        End Get
        Set(ByVal value As Double)
            If m_G9_Third <> value Then
                m_G9_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G9_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G9_Fourth As Double
    ''' <summary>
    ''' Adds into G12_Fourth and G9_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G9_Fourth As Double
        Get
            Return m_G9_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G9_Fourth <> value Then
                m_G9_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G9_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G9_Fifth As Double
    ''' <summary>
    ''' Adds into G12_Fifth and G9_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G9_Fifth As Double
        Get
            Return m_G9_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G9_Fifth <> value Then
                m_G9_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G9_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G9_Sixth As Double
    ''' <summary>
    ''' Adds into G12_Sixth and G9_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G9_Sixth As Double
        Get
            Return m_G9_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G9_Sixth <> value Then
                m_G9_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G9_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G9_Total As Double
    ''' <summary>
    ''' The row 9 sum, recomputed by ReCalculate.
    ''' </summary>
    Public Property G9_Total As Double
        Get
            Return m_G9_Total
        End Get
        Set(ByVal value As Double)
            If m_G9_Total <> value Then
                m_G9_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G9_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G10_First As Double
    ''' <summary>
    ''' Adds into G12_First and G10_Total.
    ''' </summary>
    Public Property G10_First As Double
        Get
            Return m_G10_First
        End Get
        Set(ByVal value As Double)
            If m_G10_First <> value Then
                m_G10_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G10_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G10_Second As Double
    ''' <summary>
    ''' Adds into G12_Second and G10_Total.
    ''' </summary>
    Public Property G10_Second As Double
        Get
            Return m_G10_Second
        End Get
        Set(ByVal value As Double)
            If m_G10_Second <> value Then
                m_G10_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G10_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G10_Third As Double
    ''' <summary>
    ''' Adds into G12_Third and G10_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G10_Third As Double
        Get
            Return m_G10_Third
        End Get
        Set(ByVal value As Double)
            If m_G10_Third <> value Then
                m_G10_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G10_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G10_Fourth As Double
    ''' <summary>
    ''' Adds into G12_Fourth and G10_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G10_Fourth As Double
        Get
            Return m_G10_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G10_Fourth <> value Then
                m_G10_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G10_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G10_Fifth As Double
    ''' <summary>
    ''' Adds into G12_Fifth and G10_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G10_Fifth As Double
        Get
            Return m_G10_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G10_Fifth <> value Then
                m_G10_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G10_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G10_Sixth As Double
    ''' <summary>
    ''' Adds into G12_Sixth and G10_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G10_Sixth As Double
        Get
            Return m_G10_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G10_Sixth <> value Then
                m_G10_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G10_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G10_Total As Double
    ''' <summary>
    ''' The row 10 sum, recomputed by ReCalculate.
    ''' </summary>
    Public Property G10_Total As Double
        Get
            Return m_G10_Total
        End Get
        Set(ByVal value As Double)
            If m_G10_Total <> value Then
                m_G10_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G10_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G11_First As Double
    ''' <summary>
    ''' Adds into G12_First and G11_Total. G11_Total decides whether Validate requires
    ''' G11_Specification.
    ''' </summary>
    Public Property G11_First As Double
        Get
            Return m_G11_First
        End Get
        Set(ByVal value As Double)
            If m_G11_First <> value Then
                m_G11_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G11_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G11_Second As Double
    ''' <summary>
    ''' Adds into G12_Second and G11_Total. Any of the six G11 cells can make the total positive and
    ''' so require the specification.
    ''' </summary>
    Public Property G11_Second As Double
        Get
            Return m_G11_Second
        End Get
        Set(ByVal value As Double)
            If m_G11_Second <> value Then
                m_G11_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G11_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G11_Third As Double
    ''' <summary>
    ''' Adds into G12_Third and G11_Total. On non-monthly returns it escapes the range check but
    ''' still counts toward G11_Total and the specification rule.
    ''' </summary>
    Public Property G11_Third As Double
        Get
            Return m_G11_Third
        End Get
        Set(ByVal value As Double)
            If m_G11_Third <> value Then
                m_G11_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G11_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G11_Fourth As Double
    ''' <summary>
    ''' Adds into G12_Fourth and G11_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G11_Fourth As Double
        Get
            Return m_G11_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G11_Fourth <> value Then
                m_G11_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G11_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G11_Fifth As Double
    ''' <summary>
    ''' Adds into G12_Fifth and G11_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G11_Fifth As Double
        Get
            Return m_G11_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G11_Fifth <> value Then
                m_G11_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G11_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G11_Sixth As Double
    ''' <summary>
    ''' Adds into G12_Sixth and G11_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G11_Sixth As Double
        Get
            Return m_G11_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G11_Sixth <> value Then
                m_G11_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G11_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G11_Total As Double
    ''' <summary>
    ''' The row 11 sum. Validate compares it with zero to require G11_Specification, reading it
    ''' right after its own ReCalculate call.
    ''' </summary>
    Public Property G11_Total As Double
        Get
            Return m_G11_Total
        End Get
        Set(ByVal value As Double)
            If m_G11_Total <> value Then
                m_G11_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G11_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G12_First As Double
    ''' <summary>
    ''' Column sum of rows 1 to 11 for First. A direct assignment starts a recalculation that writes
    ''' the sum back. Validate checks it too, so eleven cells that each pass can still fail here by
    ''' going past 13 digits.
    ''' </summary>
    Public Property G12_First As Double
        Get
            Return m_G12_First
        End Get
        Set(ByVal value As Double)
            If m_G12_First <> value Then
                m_G12_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G12_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G12_Second As Double
    ''' <summary>
    ''' Column sum of rows 1 to 11 for Second. ReCalculate writes it before G12_Total, which depends
    ''' on it.
    ''' </summary>
    Public Property G12_Second As Double
        Get
            Return m_G12_Second
        End Get
        Set(ByVal value As Double)
            If m_G12_Second <> value Then
                m_G12_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G12_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G12_Third As Double
    ''' <summary>
    ''' Column sum of rows 1 to 11 for Third. It is computed for every period but checked only on
    ''' monthly returns.
    ''' </summary>
    Public Property G12_Third As Double
        Get
            Return m_G12_Third
        End Get
        Set(ByVal value As Double)
            If m_G12_Third <> value Then
                m_G12_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G12_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G12_Fourth As Double
    ''' <summary>
    ''' Column sum of rows 1 to 11 for Fourth. It is computed for every period but checked only on
    ''' monthly returns.
    ''' </summary>
    Public Property G12_Fourth As Double
        Get
            Return m_G12_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G12_Fourth <> value Then
                m_G12_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G12_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G12_Fifth As Double
    ''' <summary>
    ''' Column sum of rows 1 to 11 for Fifth. It is computed for every period but checked only on
    ''' monthly returns.
    ''' </summary>
    Public Property G12_Fifth As Double
        Get
            Return m_G12_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G12_Fifth <> value Then
                m_G12_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G12_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G12_Sixth As Double
    ''' <summary>
    ''' Column sum of rows 1 to 11 for Sixth. It is computed for every period but checked only on
    ''' monthly returns.
    ''' </summary>
    Public Property G12_Sixth As Double
        Get
            Return m_G12_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G12_Sixth <> value Then
                m_G12_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G12_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G12_Total As Double
    ''' <summary>
    ''' Adds the six G12 column sums. ReCalculate writes those before any row total, so this uses
    ''' the sums of the current pass. It matches the sum of G1_Total to G11_Total only up to Double
    ''' rounding.
    ''' </summary>
    Public Property G12_Total As Double
        Get
            Return m_G12_Total
        End Get
        Set(ByVal value As Double)
            If m_G12_Total <> value Then
                m_G12_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G12_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G13_First As Double
    ''' <summary>
    ''' Adds into G16_First and G13_Total. Rows 13 to 15 are not part of G12.
    ''' </summary>
    Public Property G13_First As Double
        Get
            Return m_G13_First
        End Get
        Set(ByVal value As Double)
            If m_G13_First <> value Then
                m_G13_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G13_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G13_Second As Double
    ''' <summary>
    ''' Adds into G16_Second and G13_Total.
    ''' </summary>
    Public Property G13_Second As Double
        Get
            Return m_G13_Second
        End Get
        Set(ByVal value As Double)
            If m_G13_Second <> value Then
                m_G13_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G13_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G13_Third As Double
    ''' <summary>
    ''' Adds into G16_Third and G13_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G13_Third As Double
        Get
            Return m_G13_Third
        End Get
        Set(ByVal value As Double)
            If m_G13_Third <> value Then
                m_G13_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G13_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G13_Fourth As Double
    ''' <summary>
    ''' Adds into G16_Fourth and G13_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G13_Fourth As Double
        Get
            Return m_G13_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G13_Fourth <> value Then
                m_G13_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G13_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G13_Fifth As Double
    ''' <summary>
    ''' Adds into G16_Fifth and G13_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G13_Fifth As Double
        Get
            Return m_G13_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G13_Fifth <> value Then
                m_G13_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G13_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G13_Sixth As Double
    ''' <summary>
    ''' Adds into G16_Sixth and G13_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G13_Sixth As Double
        Get
            Return m_G13_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G13_Sixth <> value Then
                m_G13_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G13_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G13_Total As Double
    ''' <summary>
    ''' The row 13 sum, recomputed by ReCalculate.
    ''' </summary>
    Public Property G13_Total As Double
        Get
            Return m_G13_Total
        End Get
        Set(ByVal value As Double)
            If m_G13_Total <> value Then
                m_G13_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G13_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G14_First As Double
    ''' <summary>
    ''' Adds into G16_First and G14_Total.
    ''' </summary>
    Public Property G14_First As Double
        Get
            Return m_G14_First
        End Get
        Set(ByVal value As Double)
            If m_G14_First <> value Then
                m_G14_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G14_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G14_Second As Double
    ''' <summary>
    ''' Adds into G16_Second and G14_Total.
    ''' </summary>
    Public Property G14_Second As Double
        Get
            Return m_G14_Second
        End Get
        Set(ByVal value As Double)
            If m_G14_Second <> value Then
                m_G14_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G14_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G14_Third As Double
    ''' <summary>
    ''' Adds into G16_Third and G14_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G14_Third As Double
        Get
            Return m_G14_Third
        End Get
        Set(ByVal value As Double)
            If m_G14_Third <> value Then
                m_G14_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G14_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G14_Fourth As Double
    ''' <summary>
    ''' Adds into G16_Fourth and G14_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G14_Fourth As Double
        Get
            Return m_G14_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G14_Fourth <> value Then
                m_G14_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G14_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G14_Fifth As Double
    ''' <summary>
    ''' Adds into G16_Fifth and G14_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G14_Fifth As Double
        Get
            Return m_G14_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G14_Fifth <> value Then
                m_G14_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G14_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G14_Sixth As Double
    ''' <summary>
    ''' Adds into G16_Sixth and G14_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G14_Sixth As Double
        Get
            Return m_G14_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G14_Sixth <> value Then
                m_G14_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G14_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G14_Total As Double
    ''' <summary>
    ''' The row 14 sum, recomputed by ReCalculate.
    ''' </summary>
    Public Property G14_Total As Double
        Get
            Return m_G14_Total
        End Get
        Set(ByVal value As Double)
            If m_G14_Total <> value Then
                m_G14_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G14_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G15_First As Double
    ''' <summary>
    ''' Adds into G16_First and G15_Total.
    ''' </summary>
    Public Property G15_First As Double
        Get
            Return m_G15_First
        End Get
        Set(ByVal value As Double)
            If m_G15_First <> value Then
                m_G15_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G15_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G15_Second As Double
    ''' <summary>
    ''' Adds into G16_Second and G15_Total.
    ''' </summary>
    Public Property G15_Second As Double
        Get
            Return m_G15_Second
        End Get
        Set(ByVal value As Double)
            If m_G15_Second <> value Then
                m_G15_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G15_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G15_Third As Double
    ''' <summary>
    ''' Adds into G16_Third and G15_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G15_Third As Double
        Get
            Return m_G15_Third
        End Get
        Set(ByVal value As Double)
            If m_G15_Third <> value Then
                m_G15_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G15_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G15_Fourth As Double
    ''' <summary>
    ''' Adds into G16_Fourth and G15_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G15_Fourth As Double
        Get
            Return m_G15_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G15_Fourth <> value Then
                m_G15_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G15_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G15_Fifth As Double
    ''' <summary>
    ''' Adds into G16_Fifth and G15_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G15_Fifth As Double
        Get
            Return m_G15_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G15_Fifth <> value Then
                m_G15_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G15_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G15_Sixth As Double
    ''' <summary>
    ''' Adds into G16_Sixth and G15_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G15_Sixth As Double
        Get
            Return m_G15_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G15_Sixth <> value Then
                m_G15_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G15_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G15_Total As Double
    ''' <summary>
    ''' The row 15 sum, recomputed by ReCalculate.
    ''' </summary>
    Public Property G15_Total As Double
        Get
            Return m_G15_Total
        End Get
        Set(ByVal value As Double)
            If m_G15_Total <> value Then
                m_G15_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G15_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G16_First As Double
    ''' <summary>
    ''' G13_First + G14_First + G15_First, written by ReCalculate. Example: 10, 20 and 0 give 30. An
    ''' outside assignment is replaced by the next pass, which its own setter starts.
    ''' </summary>
    Public Property G16_First As Double
        Get
            Return m_G16_First
        End Get
        Set(ByVal value As Double)
            If m_G16_First <> value Then
                m_G16_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G16_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G16_Second As Double
    ''' <summary>
    ''' The Second column sum of rows 13 to 15. Example: G15_Second 5 with G13_Second and G14_Second
    ''' zero gives 5.
    ''' </summary>
    Public Property G16_Second As Double
        Get
            Return m_G16_Second
        End Get
        Set(ByVal value As Double)
            If m_G16_Second <> value Then
                m_G16_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G16_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G16_Third As Double
    ''' <summary>
    ''' The Third column sum of rows 13 to 15.
    ''' </summary>
    Public Property G16_Third As Double
        Get
            Return m_G16_Third
        End Get
        Set(ByVal value As Double)
            If m_G16_Third <> value Then
                m_G16_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G16_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G16_Fourth As Double
    ''' <summary>
    ''' The Fourth column sum of rows 13 to 15.
    ''' </summary>
    Public Property G16_Fourth As Double
        Get
            Return m_G16_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G16_Fourth <> value Then
                m_G16_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G16_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G16_Fifth As Double
    ''' <summary>
    ''' The Fifth column sum of rows 13 to 15.
    ''' </summary>
    Public Property G16_Fifth As Double
        Get
            Return m_G16_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G16_Fifth <> value Then
                m_G16_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G16_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G16_Sixth As Double
    ''' <summary>
    ''' The Sixth column sum of rows 13 to 15.
    ''' </summary>
    Public Property G16_Sixth As Double
        Get
            Return m_G16_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G16_Sixth <> value Then
                m_G16_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G16_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G16_Total As Double
    ''' <summary>
    ''' Adds the six G16 sums, which are already refreshed in the same pass. Continuing the examples
    ''' above, 30 + 5 gives 35.
    ''' </summary>
    Public Property G16_Total As Double
        Get
            Return m_G16_Total
        End Get
        Set(ByVal value As Double)
            If m_G16_Total <> value Then
                m_G16_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G16_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G17_First As Double
    ''' <summary>
    ''' Adds into G21_First and G17_Total. Rows 17 to 20 feed only G21.
    ''' </summary>
    Public Property G17_First As Double
        Get
            Return m_G17_First
        End Get
        Set(ByVal value As Double)
            If m_G17_First <> value Then
                m_G17_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G17_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G17_Second As Double
    ''' <summary>
    ''' Adds into G21_Second and G17_Total.
    ''' </summary>
    Public Property G17_Second As Double
        Get
            Return m_G17_Second
        End Get
        Set(ByVal value As Double)
            If m_G17_Second <> value Then
                m_G17_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G17_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G17_Third As Double
    ''' <summary>
    ''' Adds into G21_Third and G17_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G17_Third As Double
        Get
            Return m_G17_Third
        End Get
        Set(ByVal value As Double)
            If m_G17_Third <> value Then
                m_G17_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G17_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G17_Fourth As Double
    ''' <summary>
    ''' Adds into G21_Fourth and G17_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G17_Fourth As Double
        Get
            Return m_G17_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G17_Fourth <> value Then
                m_G17_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G17_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G17_Fifth As Double
    ''' <summary>
    ''' Adds into G21_Fifth and G17_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G17_Fifth As Double
        Get
            Return m_G17_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G17_Fifth <> value Then
                m_G17_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G17_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G17_Sixth As Double
    ''' <summary>
    ''' Adds into G21_Sixth and G17_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G17_Sixth As Double
        Get
            Return m_G17_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G17_Sixth <> value Then
                m_G17_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G17_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G17_Total As Double
    ''' <summary>
    ''' The row 17 sum, recomputed by ReCalculate.
    ''' </summary>
    Public Property G17_Total As Double
        Get
            Return m_G17_Total
        End Get
        Set(ByVal value As Double)
            If m_G17_Total <> value Then
                m_G17_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G17_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G18_First As Double
    ''' <summary>
    ''' Adds into G21_First and G18_Total.
    ''' </summary>
    Public Property G18_First As Double
        Get
            Return m_G18_First
        End Get
        Set(ByVal value As Double)
            If m_G18_First <> value Then
                m_G18_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G18_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G18_Second As Double
    ''' <summary>
    ''' Adds into G21_Second and G18_Total.
    ''' </summary>
    Public Property G18_Second As Double
        Get
            Return m_G18_Second
        End Get
        Set(ByVal value As Double)
            If m_G18_Second <> value Then
                m_G18_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G18_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G18_Third As Double
    ''' <summary>
    ''' Adds into G21_Third and G18_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G18_Third As Double
        Get
            Return m_G18_Third
        End Get
        Set(ByVal value As Double)
            If m_G18_Third <> value Then
                m_G18_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G18_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G18_Fourth As Double
    ''' <summary>
    ''' Adds into G21_Fourth and G18_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G18_Fourth As Double
        Get
            Return m_G18_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G18_Fourth <> value Then
                m_G18_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G18_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G18_Fifth As Double
    ''' <summary>
    ''' Adds into G21_Fifth and G18_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G18_Fifth As Double
        Get
            Return m_G18_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G18_Fifth <> value Then
                m_G18_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G18_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G18_Sixth As Double
    ''' <summary>
    ''' Adds into G21_Sixth and G18_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G18_Sixth As Double
        Get
            Return m_G18_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G18_Sixth <> value Then
                m_G18_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G18_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G18_Total As Double
    ''' <summary>
    ''' The row 18 sum, recomputed by ReCalculate.
    ''' </summary>
    Public Property G18_Total As Double
        Get
            Return m_G18_Total
        End Get
        Set(ByVal value As Double)
            If m_G18_Total <> value Then
                m_G18_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G18_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G19_First As Double
    ''' <summary>
    ''' Adds into G21_First and G19_Total.
    ''' </summary>
    Public Property G19_First As Double
        Get
            Return m_G19_First
        End Get
        Set(ByVal value As Double)
            If m_G19_First <> value Then
                m_G19_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G19_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G19_Second As Double
    ''' <summary>
    ''' Adds into G21_Second and G19_Total.
    ''' </summary>
    Public Property G19_Second As Double
        Get
            Return m_G19_Second
        End Get
        Set(ByVal value As Double)
            If m_G19_Second <> value Then
                m_G19_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G19_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G19_Third As Double
    ''' <summary>
    ''' Adds into G21_Third and G19_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G19_Third As Double
        Get
            Return m_G19_Third
        End Get
        Set(ByVal value As Double)
            If m_G19_Third <> value Then
                m_G19_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G19_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G19_Fourth As Double
    ''' <summary>
    ''' Adds into G21_Fourth and G19_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G19_Fourth As Double
        Get
            Return m_G19_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G19_Fourth <> value Then
                m_G19_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G19_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G19_Fifth As Double
    ''' <summary>
    ''' Adds into G21_Fifth and G19_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G19_Fifth As Double
        Get
            Return m_G19_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G19_Fifth <> value Then
                m_G19_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G19_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G19_Sixth As Double
    ''' <summary>
    ''' Adds into G21_Sixth and G19_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G19_Sixth As Double
        Get
            Return m_G19_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G19_Sixth <> value Then
                m_G19_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G19_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G19_Total As Double
    ''' <summary>
    ''' The row 19 sum, recomputed by ReCalculate.
    ''' </summary>
    Public Property G19_Total As Double
        Get
            Return m_G19_Total
        End Get
        Set(ByVal value As Double)
            If m_G19_Total <> value Then
                m_G19_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G19_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G20_First As Double
    ''' <summary>
    ''' Adds into G21_First and G20_Total. Row 20 is the last input row read by a column sum.
    ''' </summary>
    Public Property G20_First As Double
        Get
            Return m_G20_First
        End Get
        Set(ByVal value As Double)
            If m_G20_First <> value Then
                m_G20_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G20_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G20_Second As Double
    ''' <summary>
    ''' Adds into G21_Second and G20_Total.
    ''' </summary>
    Public Property G20_Second As Double
        Get
            Return m_G20_Second
        End Get
        Set(ByVal value As Double)
            If m_G20_Second <> value Then
                m_G20_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G20_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G20_Third As Double
    ''' <summary>
    ''' Adds into G21_Third and G20_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G20_Third As Double
        Get
            Return m_G20_Third
        End Get
        Set(ByVal value As Double)
            If m_G20_Third <> value Then
                m_G20_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G20_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G20_Fourth As Double
    ''' <summary>
    ''' Adds into G21_Fourth and G20_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G20_Fourth As Double
        Get
            Return m_G20_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G20_Fourth <> value Then
                m_G20_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G20_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G20_Fifth As Double
    ''' <summary>
    ''' Adds into G21_Fifth and G20_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G20_Fifth As Double
        Get
            Return m_G20_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G20_Fifth <> value Then
                m_G20_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G20_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G20_Sixth As Double
    ''' <summary>
    ''' Adds into G21_Sixth and G20_Total. It is checked only on monthly returns.
    ''' </summary>
    Public Property G20_Sixth As Double
        Get
            Return m_G20_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G20_Sixth <> value Then
                m_G20_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G20_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G20_Total As Double
    ''' <summary>
    ''' The row 20 sum, recomputed by ReCalculate.
    ''' </summary>
    Public Property G20_Total As Double
        Get
            Return m_G20_Total
        End Get
        Set(ByVal value As Double)
            If m_G20_Total <> value Then
                m_G20_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G20_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G21_First As Double
    ''' <summary>
    ''' G17_First + G18_First + G19_First + G20_First, written by ReCalculate. Example: 1, 2, 3 and
    ''' 4 give 10. A direct assignment triggers a recalculation that restores the sum.
    ''' </summary>
    Public Property G21_First As Double
        Get
            Return m_G21_First
        End Get
        Set(ByVal value As Double)
            If m_G21_First <> value Then
                m_G21_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G21_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G21_Second As Double
    ''' <summary>
    ''' The Second column sum of rows 17 to 20.
    ''' </summary>
    Public Property G21_Second As Double
        Get
            Return m_G21_Second
        End Get
        Set(ByVal value As Double)
            If m_G21_Second <> value Then
                m_G21_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G21_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G21_Third As Double
    ''' <summary>
    ''' The Third column sum of rows 17 to 20. It is computed for every period.
    ''' </summary>
    Public Property G21_Third As Double
        Get
            Return m_G21_Third
        End Get
        Set(ByVal value As Double)
            If m_G21_Third <> value Then
                m_G21_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G21_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G21_Fourth As Double
    ''' <summary>
    ''' The Fourth column sum of rows 17 to 20.
    ''' </summary>
    Public Property G21_Fourth As Double
        Get
            Return m_G21_Fourth
        End Get
        Set(ByVal value As Double)
            If m_G21_Fourth <> value Then
                m_G21_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G21_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G21_Fifth As Double
    ''' <summary>
    ''' The Fifth column sum of rows 17 to 20.
    ''' </summary>
    Public Property G21_Fifth As Double
        Get
            Return m_G21_Fifth
        End Get
        Set(ByVal value As Double)
            If m_G21_Fifth <> value Then
                m_G21_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G21_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G21_Sixth As Double
    ''' <summary>
    ''' The Sixth column sum of rows 17 to 20.
    ''' </summary>
    Public Property G21_Sixth As Double
        Get
            Return m_G21_Sixth
        End Get
        Set(ByVal value As Double)
            If m_G21_Sixth <> value Then
                m_G21_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G21_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    Private m_G21_Total As Double
    ''' <summary>
    ''' The last assignment of each pass. It adds the six G21 sums, which were refreshed earlier in
    ''' the same pass, so it is never built from stale column sums.
    ''' </summary>
    Public Property G21_Total As Double
        Get
            Return m_G21_Total
        End Get
        Set(ByVal value As Double)
            If m_G21_Total <> value Then
                m_G21_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G21_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Starts as an empty string, so Validate can call Trim on it even if the setter was never
    ''' used.
    ''' </summary>
    Private m_G11_Specification As String = ""
    ''' <summary>
    ''' What the G11 amount was paid for. The exporters trim it, so it must not be Nothing.
    ''' </summary>
    Public Property G11_Specification As String
        Get
            Return m_G11_Specification
        End Get
        Set(ByVal value As String)
            ' Nothing becomes "", which keeps the Trim in Validate away from a null reference.
            If value Is Nothing Then value = ""
            ' No ReCalculate call here, because the text takes part in no sum. Only Validate reads
            ' it, together with G11_Total.
            If m_G11_Specification <> value Then
                m_G11_Specification = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("G11_Specification"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Starts at Select. While it stays there, every Validate call adds the critical return period
    ''' error and returns False.
    ''' </summary>
    Private m_ReturnPeriod As enmST_Return_Period = enmST_Return_Period.Select
    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' Unlike the cells, this setter neither sets Changed nor recalculates. PropertyChanged
            ' is the only signal that it changed.
            If Not (m_ReturnPeriod = value) Then
                m_ReturnPeriod = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnPeriod"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Decides in Validate whether Third to Sixth are range-checked, and only Monthly checks them.
    ''' Its setter raises no PropertyChanged and leaves Changed alone, so the messages of an earlier
    ''' Validate stay as they were until Validate runs again.
    ''' </summary>
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            If Not (m_ReturnUnitPeriod = value) Then
                m_ReturnUnitPeriod = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' False on construction. It becomes True on the first real change to any cell or to
    ''' G11_Specification.
    ''' </summary>
    Private m_Changed As Boolean
    ''' <summary>
    ''' Set by every cell setter; callers clear it, for instance after saving.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnore()> _
    Public Property Changed As Boolean
        Get
            Return m_Changed
        End Get
        Set(ByVal value As Boolean)
            ' Unconditional, with no event. Setting it to False after saving means the next real
            ' edit sets it again.
            m_Changed = value
        End Set
    End Property

    ''' <summary>
    ''' The re-entrancy guard shared by ReCalculate and every cell setter. It is True only for the
    ''' length of one ReCalculate pass, so the pass's own assignments do not start further passes.
    ''' </summary>
    Private IsBusyInCalculating As Boolean

    ''' <summary>
    ''' Raised synchronously by the cell setters, G11_Specification and ReturnPeriod, but not by
    ''' ReturnUnitPeriod, Changed or the message list properties. During ReCalculate it fires once
    ''' for each sum whose value changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
#End Region

    ''' <summary>
    ''' Row totals of every row; G12 = G1 + ... + G11, G16 = G13 + G14 + G15 and
    ''' G21 = G17 + G18 + G19 + G20, column by column. A nested call from a setter returns at once.
    ''' </summary>
    Public Sub ReCalculate()
        ' A second entry while a pass is running returns at once, for example when a
        ' PropertyChanged handler writes a cell. That edit is stored, but the sums it feeds are
        ' refreshed only if the running pass has not reached them yet.
        If IsBusyInCalculating Then Exit Sub
        ' Set before the first assignment so that the setters below skip their own ReCalculate
        ' calls.
        IsBusyInCalculating = True
        Try
            ' The column sums come first, because G12_Total, G16_Total and G21_Total below add
            ' these cells and must see this pass's values. Each write goes through a setter, so
            ' only sums that actually change raise PropertyChanged and set Changed. A pass with
            ' nothing edited leaves Changed as it was.
            Me.G12_First = Me.G1_First + Me.G2_First + Me.G3_First + Me.G4_First + Me.G5_First + Me.G6_First + Me.G7_First + Me.G8_First + Me.G9_First + Me.G10_First + Me.G11_First
            Me.G16_First = Me.G13_First + Me.G14_First + Me.G15_First
            Me.G21_First = Me.G17_First + Me.G18_First + Me.G19_First + Me.G20_First
            Me.G12_Second = Me.G1_Second + Me.G2_Second + Me.G3_Second + Me.G4_Second + Me.G5_Second + Me.G6_Second + Me.G7_Second + Me.G8_Second + Me.G9_Second + Me.G10_Second + Me.G11_Second
            Me.G16_Second = Me.G13_Second + Me.G14_Second + Me.G15_Second
            Me.G21_Second = Me.G17_Second + Me.G18_Second + Me.G19_Second + Me.G20_Second
            Me.G12_Third = Me.G1_Third + Me.G2_Third + Me.G3_Third + Me.G4_Third + Me.G5_Third + Me.G6_Third + Me.G7_Third + Me.G8_Third + Me.G9_Third + Me.G10_Third + Me.G11_Third
            Me.G16_Third = Me.G13_Third + Me.G14_Third + Me.G15_Third
            Me.G21_Third = Me.G17_Third + Me.G18_Third + Me.G19_Third + Me.G20_Third
            Me.G12_Fourth = Me.G1_Fourth + Me.G2_Fourth + Me.G3_Fourth + Me.G4_Fourth + Me.G5_Fourth + Me.G6_Fourth + Me.G7_Fourth + Me.G8_Fourth + Me.G9_Fourth + Me.G10_Fourth + Me.G11_Fourth
            Me.G16_Fourth = Me.G13_Fourth + Me.G14_Fourth + Me.G15_Fourth
            Me.G21_Fourth = Me.G17_Fourth + Me.G18_Fourth + Me.G19_Fourth + Me.G20_Fourth
            Me.G12_Fifth = Me.G1_Fifth + Me.G2_Fifth + Me.G3_Fifth + Me.G4_Fifth + Me.G5_Fifth + Me.G6_Fifth + Me.G7_Fifth + Me.G8_Fifth + Me.G9_Fifth + Me.G10_Fifth + Me.G11_Fifth
            Me.G16_Fifth = Me.G13_Fifth + Me.G14_Fifth + Me.G15_Fifth
            Me.G21_Fifth = Me.G17_Fifth + Me.G18_Fifth + Me.G19_Fifth + Me.G20_Fifth
            Me.G12_Sixth = Me.G1_Sixth + Me.G2_Sixth + Me.G3_Sixth + Me.G4_Sixth + Me.G5_Sixth + Me.G6_Sixth + Me.G7_Sixth + Me.G8_Sixth + Me.G9_Sixth + Me.G10_Sixth + Me.G11_Sixth
            Me.G16_Sixth = Me.G13_Sixth + Me.G14_Sixth + Me.G15_Sixth
            Me.G21_Sixth = Me.G17_Sixth + Me.G18_Sixth + Me.G19_Sixth + Me.G20_Sixth
            ' Row totals for all 21 rows. Rows 12, 16 and 21 add the column sums just written.
            ' Example: G13_First 10, G14_First 20 and G15_Second 5 give G16_First 30, G16_Second 5
            ' and G16_Total 35.
            Me.G1_Total = Me.G1_First + Me.G1_Second + Me.G1_Third + Me.G1_Fourth + Me.G1_Fifth + Me.G1_Sixth
            Me.G2_Total = Me.G2_First + Me.G2_Second + Me.G2_Third + Me.G2_Fourth + Me.G2_Fifth + Me.G2_Sixth
            Me.G3_Total = Me.G3_First + Me.G3_Second + Me.G3_Third + Me.G3_Fourth + Me.G3_Fifth + Me.G3_Sixth
            Me.G4_Total = Me.G4_First + Me.G4_Second + Me.G4_Third + Me.G4_Fourth + Me.G4_Fifth + Me.G4_Sixth
            Me.G5_Total = Me.G5_First + Me.G5_Second + Me.G5_Third + Me.G5_Fourth + Me.G5_Fifth + Me.G5_Sixth
            Me.G6_Total = Me.G6_First + Me.G6_Second + Me.G6_Third + Me.G6_Fourth + Me.G6_Fifth + Me.G6_Sixth
            Me.G7_Total = Me.G7_First + Me.G7_Second + Me.G7_Third + Me.G7_Fourth + Me.G7_Fifth + Me.G7_Sixth
            Me.G8_Total = Me.G8_First + Me.G8_Second + Me.G8_Third + Me.G8_Fourth + Me.G8_Fifth + Me.G8_Sixth
            Me.G9_Total = Me.G9_First + Me.G9_Second + Me.G9_Third + Me.G9_Fourth + Me.G9_Fifth + Me.G9_Sixth
            Me.G10_Total = Me.G10_First + Me.G10_Second + Me.G10_Third + Me.G10_Fourth + Me.G10_Fifth + Me.G10_Sixth
            Me.G11_Total = Me.G11_First + Me.G11_Second + Me.G11_Third + Me.G11_Fourth + Me.G11_Fifth + Me.G11_Sixth
            Me.G12_Total = Me.G12_First + Me.G12_Second + Me.G12_Third + Me.G12_Fourth + Me.G12_Fifth + Me.G12_Sixth
            Me.G13_Total = Me.G13_First + Me.G13_Second + Me.G13_Third + Me.G13_Fourth + Me.G13_Fifth + Me.G13_Sixth
            Me.G14_Total = Me.G14_First + Me.G14_Second + Me.G14_Third + Me.G14_Fourth + Me.G14_Fifth + Me.G14_Sixth
            Me.G15_Total = Me.G15_First + Me.G15_Second + Me.G15_Third + Me.G15_Fourth + Me.G15_Fifth + Me.G15_Sixth
            Me.G16_Total = Me.G16_First + Me.G16_Second + Me.G16_Third + Me.G16_Fourth + Me.G16_Fifth + Me.G16_Sixth
            Me.G17_Total = Me.G17_First + Me.G17_Second + Me.G17_Third + Me.G17_Fourth + Me.G17_Fifth + Me.G17_Sixth
            Me.G18_Total = Me.G18_First + Me.G18_Second + Me.G18_Third + Me.G18_Fourth + Me.G18_Fifth + Me.G18_Sixth
            Me.G19_Total = Me.G19_First + Me.G19_Second + Me.G19_Third + Me.G19_Fourth + Me.G19_Fifth + Me.G19_Sixth
            Me.G20_Total = Me.G20_First + Me.G20_Second + Me.G20_Third + Me.G20_Fourth + Me.G20_Fifth + Me.G20_Sixth
            Me.G21_Total = Me.G21_First + Me.G21_Second + Me.G21_Third + Me.G21_Fourth + Me.G21_Fifth + Me.G21_Sixth
        Catch ex As Exception
            ' Double additions do not throw, and overflow gives Infinity instead, so an exception
            ' caught here comes from a PropertyChanged handler run by a setter. The assignments
            ' after the failing one are not made in this pass, and the message box is the only
            ' report.
            MsgBox(ex.Message)
        Finally
            ' Cleared even after an exception. Otherwise every later setter would skip
            ' ReCalculate, and the ReCalculate call in Validate would return at once, leaving
            ' every sum frozen.
            IsBusyInCalculating = False
        End Try
    End Sub

#Region "Validations"
    ''' <summary>
    ''' Holds the errors of the last Validate run. Validate clears and refills this instance instead
    ''' of replacing it, so anything bound to it sees the change through the BindingList's
    ''' ListChanged notifications.
    ''' </summary>
    Private m_ErrorMessages As BindingList(Of clsValidateInfo)
    ''' <summary>
    ''' The setter raises no PropertyChanged. A binding made to a previous list keeps showing that
    ''' list. If the list is set to Nothing, the Clear call in Validate throws, and Validate reports
    ''' the error and returns False.
    ''' </summary>
    Public Property ErrorMessages As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Validate clears and refills this in the same way as ErrorMessages. Its entries do not affect
    ''' the value Validate returns.
    ''' </summary>
    Private m_WarningMessages As BindingList(Of clsValidateInfo)
    Public Property WarningMessages As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Every cell must be zero or a positive number of at most 13 digits (Third to Sixth are
    ''' checked for monthly returns only), and an amount in G11 needs its specification.
    ''' </summary>
    Friend Function Validate() As Boolean
        ' Results are gathered in local lists and copied into the bound lists only at the end. An
        ' exception partway through therefore leaves the previous messages in place.
        Try
            Dim vResults As New List(Of clsValidateInfo)
            Dim vWarning As New List(Of clsValidateInfo)

            ' Sums are refreshed first, so the Total column and rows 12, 16 and 21 are checked as
            ' sums of the current cells. If a ReCalculate pass is already running, this call
            ' returns at once.
            Me.ReCalculate()
            ' The order must match col 0 to 6 and the enmRetCol comparison below. The names also
            ' build the property names read through CallByName.
            Dim colNames() As String = {"First", "Second", "Third", "Fourth", "Fifth", "Sixth", "Total"}
            ' 21 rows by 7 columns are read by name. A property renamed away from the
            ' G{row}_{column} pattern makes CallByName throw MissingMemberException, which lands
            ' in the Catch below and makes Validate return False.
            For row As Integer = 1 To 21
                For col As Integer = 0 To 6
                    ' Compares the integer index with enmRetCol.Third and enmRetCol.Sixth, so
                    ' those members' numeric values must equal the positions of "Third" and
                    ' "Sixth" in colNames. On a non-monthly return those columns get no check at
                    ' all, not even for negative values.
                    If ReturnUnitPeriod <> enReturnUnitPeriod.Monthly AndAlso col >= enmRetCol.Third AndAlso col <= enmRetCol.Sixth Then Continue For
                    ' CallByName reads the property late-bound by its name, and CDbl converts the
                    ' returned Object. Example: row 3 with col 1 reads G3_Second.
                    Dim value As Double = CDbl(CallByName(Me, String.Format("G{0}_{1}", row, colNames(col)), CallType.Get))
                    ' The negative check comes first, so a value fails at most one of the two
                    ' rules. NaN passes both comparisons and produces no error.
                    If value < 0 Then
                        ' The field label reads like "G3 Row Fourth": the row number, then the
                        ' column name.
                        vResults.Add(New clsValidateInfo(Me, String.Format("G{0} Row {1}", row, colNames(col)), "Column values cannot be less than zero.", ValidationResultType.Error))
                    ElseIf Math.Round(value) > 9999999999999.0 Then
                        vResults.Add(New clsValidateInfo(Me, String.Format("G{0} Row {1}", row, colNames(col)), "Column values cannot exceed 13 digits positive number.", ValidationResultType.Error))
                    End If
                Next
            Next
            ' Tests the row sum, not the single cells. G11_First 100 with G11_Second -100 totals
            ' zero and needs no specification, though the negative cell already failed above. Text
            ' made only of spaces counts as empty.
            If G11_Total > 0 AndAlso G11_Specification.Trim.Length = 0 Then
                vResults.Add(New clsValidateInfo(Me, "G11 Specification", "Please specify the other amount paid (G11).", ValidationResultType.Error))
            End If
            ' Checked on every call, independent of the cell values.
            If (Me.ReturnPeriod = enmST_Return_Period.Select) Then
                vResults.Add(New clsValidateInfo(Me, "Part G ", "Critical Error: Return Period Specification not found. Open 'Return Properties' and select Return Period. Click Apply.", ValidationResultType.Error))
            End If

            ' The list is cleared before it is refilled, so only this run's errors remain and the
            ' bound views update row by row.
            Me.ErrorMessages.Clear()
            For Each VR As clsValidateInfo In vResults
                Me.ErrorMessages.Add(VR)
            Next
            Me.WarningMessages.Clear()
            For Each VR As clsValidateInfo In vWarning
                Me.WarningMessages.Add(VR)
            Next
            ' True only when no errors were collected. Warnings never change the result.
            Return vResults.Count <= 0
        Catch ex As Exception
            ' Reached for failures such as the CallByName lookup above. ReCalculate catches its
            ' own exceptions. The previous ErrorMessages stay, unless the failure came while the
            ' list was being refilled.
            MessageBox.Show("Validate G  " & ex.Message)
            Return False
        End Try
    End Function
#End Region

    ''' <summary>
    ''' The message lists are created here because Validate clears them without checking for
    ''' Nothing. All cells start at zero, so the sums are already consistent without a ReCalculate
    ''' call, and Changed starts False.
    ''' </summary>
    Public Sub New()
        ErrorMessages = New BindingList(Of clsValidateInfo)
        WarningMessages = New BindingList(Of clsValidateInfo)
    End Sub

End Class
