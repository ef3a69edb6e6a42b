Imports System.Data.SqlServerCe
Imports System.ComponentModel
Partial Public Class clsPartB1
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Returns the section to an empty state: a blank specification and zero for every period,
    ''' total, SBCess, 23 and 24 field. Each assignment raises its own PropertyChanged, so bound
    ''' screens clear field by field.
    ''' </summary>
    Friend Sub Reset()
        ' The Try covers every assignment, so an exception from any setter, or from a
        ' PropertyChanged handler it raises, stops the clearing at that field. The fields after it
        ' are never reached, and control goes straight to the Finally below.
        Try
            ' The flag stops every setter below from calling ReCalculate, so clearing 168 numeric
            ' fields triggers no recalculation instead of one per field. Each setter still raises
            ' PropertyChanged and sets m_Changed, so bound screens refresh. The object also counts
            ' as changed whenever any field held a non-zero value.
            IsBusyInCalculating = True
            ' Goes through the setter, so PropertyChanged fires even when the specification is
            ' already empty.
            B12_Specification = ""
            ' The First-period setters are shown below. For them, assigning 0 to a field that
            ' already holds 0 fails the inequality test, so no event fires and m_Changed is
            ' untouched. Example: if every First value is already 0, this block raises no events
            ' and leaves m_Changed as it was.
            B1_1_First = 0
            B1_2_First = 0
            B1_3_First = 0
            B1_4_First = 0
            B1_5_First = 0
            B1_6_First = 0
            B1_7_First = 0
            B1_8_First = 0
            B1_9_First = 0
            B1_10_First = 0
            B1_11_First = 0
            B1_12_First = 0
            B1_13_First = 0
            B1_14_First = 0
            B1_15_First = 0
            B1_16_First = 0
            B1_17_First = 0
            B1_18_First = 0
            B1_19_First = 0
            B1_20_First = 0
            ' B1_21_First is the last of the 21 rows in a period column. Every column block in
            ' Reset and ResetThreeToSix runs rows 1 to 21 in the same order, so a new row needs a
            ' line in each block.
            B1_21_First = 0

            ' IsBusyInCalculating is still True, so the Second-period setters skip ReCalculate
            ' too. A PropertyChanged handler that assigns another numeric property during this run
            ' is suppressed the same way, because it sees the same flag.
            B1_1_Second = 0
            B1_2_Second = 0
            B1_3_Second = 0
            B1_4_Second = 0
            B1_5_Second = 0
            B1_6_Second = 0
            B1_7_Second = 0
            B1_8_Second = 0
            B1_9_Second = 0
            B1_10_Second = 0
            B1_11_Second = 0
            B1_12_Second = 0
            B1_13_Second = 0
            B1_14_Second = 0
            B1_15_Second = 0
            B1_16_Second = 0
            B1_17_Second = 0
            B1_18_Second = 0
            B1_19_Second = 0
            B1_20_Second = 0
            B1_21_Second = 0

            ' From here through the Sixth block, Reset assigns the same period fields of rows 1 to
            ' 21 that ResetThreeToSix assigns. A field added to one list and not the other leaves
            ' the two methods clearing different sets.
            B1_1_Third = 0
            B1_2_Third = 0
            B1_3_Third = 0
            B1_4_Third = 0
            B1_5_Third = 0
            B1_6_Third = 0
            B1_7_Third = 0
            B1_8_Third = 0
            B1_9_Third = 0
            B1_10_Third = 0
            B1_11_Third = 0
            B1_12_Third = 0
            B1_13_Third = 0
            B1_14_Third = 0
            B1_15_Third = 0
            B1_16_Third = 0
            B1_17_Third = 0
            B1_18_Third = 0
            B1_19_Third = 0
            B1_20_Third = 0
            B1_21_Third = 0

            ' Rows 1 to 21 spell this period Fourth, unlike the rows 23 and 24 fields further
            ' down.
            B1_1_Fourth = 0
            B1_2_Fourth = 0
            B1_3_Fourth = 0
            B1_4_Fourth = 0
            B1_5_Fourth = 0
            B1_6_Fourth = 0
            B1_7_Fourth = 0
            B1_8_Fourth = 0
            B1_9_Fourth = 0
            B1_10_Fourth = 0
            B1_11_Fourth = 0
            B1_12_Fourth = 0
            B1_13_Fourth = 0
            B1_14_Fourth = 0
            B1_15_Fourth = 0
            B1_16_Fourth = 0
            B1_17_Fourth = 0
            B1_18_Fourth = 0
            B1_19_Fourth = 0
            B1_20_Fourth = 0
            B1_21_Fourth = 0

            ' Calling ResetThreeToSix and then Reset clears periods three to six twice. The second
            ' pass assigns 0 to fields that are already 0.
            B1_1_Fifth = 0
            B1_2_Fifth = 0
            B1_3_Fifth = 0
            B1_4_Fifth = 0
            B1_5_Fifth = 0
            B1_6_Fifth = 0
            B1_7_Fifth = 0
            B1_8_Fifth = 0
            B1_9_Fifth = 0
            B1_10_Fifth = 0
            B1_11_Fifth = 0
            B1_12_Fifth = 0
            B1_13_Fifth = 0
            B1_14_Fifth = 0
            B1_15_Fifth = 0
            B1_16_Fifth = 0
            B1_17_Fifth = 0
            B1_18_Fifth = 0
            B1_19_Fifth = 0
            B1_20_Fifth = 0
            B1_21_Fifth = 0

            ' Sixth is the last period column. If no setter has thrown by the end of this block,
            ' every period value of rows 1 to 21 is 0.
            B1_1_Sixth = 0
            B1_2_Sixth = 0
            B1_3_Sixth = 0
            B1_4_Sixth = 0
            B1_5_Sixth = 0
            B1_6_Sixth = 0
            B1_7_Sixth = 0
            B1_8_Sixth = 0
            B1_9_Sixth = 0
            B1_10_Sixth = 0
            B1_11_Sixth = 0
            B1_12_Sixth = 0
            B1_13_Sixth = 0
            B1_14_Sixth = 0
            B1_15_Sixth = 0
            B1_16_Sixth = 0
            B1_17_Sixth = 0
            B1_18_Sixth = 0
            B1_19_Sixth = 0
            B1_20_Sixth = 0
            B1_21_Sixth = 0

            ' Totals are zeroed by hand because ReCalculate is suppressed. Without these lines the
            ' totals would keep their old sums while every period shows zero.
            B1_1_Total = 0
            B1_2_Total = 0
            B1_3_Total = 0
            B1_4_Total = 0
            B1_5_Total = 0
            B1_6_Total = 0
            B1_7_Total = 0
            B1_8_Total = 0
            B1_9_Total = 0
            B1_10_Total = 0
            B1_11_Total = 0
            B1_12_Total = 0
            B1_13_Total = 0
            B1_14_Total = 0
            B1_15_Total = 0
            B1_16_Total = 0
            B1_17_Total = 0
            B1_18_Total = 0
            B1_19_Total = 0
            B1_20_Total = 0
            ' By this line every row total from 1 to 21 has been assigned 0 directly. The totals
            ' therefore agree with the zeroed periods without any call to ReCalculate.
            B1_21_Total = 0


            ' SBCess and rows 23 and 24 have their own Total fields, cleared here for the same
            ' reason as the row totals.
            B1_SBCess_First = 0
            B1_SBCess_Second = 0
            B1_SBCess_Third = 0
            B1_SBCess_Fourth = 0
            B1_SBCess_Fifth = 0
            B1_SBCess_Sixth = 0
            ' B1_SBCess_Total is assigned after its six periods, so each SBCess period is already
            ' 0 when the total becomes 0.
            B1_SBCess_Total = 0


            ' Row 23 lists its six periods and then its Total, in the same order as the SBCess
            ' row.
            B1_23_First = 0
            B1_23_Second = 0
            B1_23_Third = 0
            ' The fourth period of rows 23 and 24 is named Forth, not Fourth, so any code that
            ' builds or searches for these property names must use that spelling.
            B1_23_Forth = 0
            B1_23_Fifth = 0
            B1_23_Sixth = 0
            B1_23_Total = 0

            ' Row 24 follows the same order as row 23, including the Forth spelling.
            B1_24_First = 0
            B1_24_Second = 0
            B1_24_Third = 0
            B1_24_Forth = 0
            B1_24_Fifth = 0
            B1_24_Sixth = 0
            B1_24_Total = 0

            ' Reset makes no call to ReCalculate. After it returns, the zeroed fields stand as
            ' assigned until a later change to a numeric property, or a direct call, recalculates.
            IsBusyInCalculating = False
        Catch ex As Exception

        Finally
            ' This clears the flag even when a setter throws, so later edits recalculate again.
            ' The Catch above is empty, so the exception is discarded. Fields cleared before it
            ' stay zero, and the rest keep their values.
            IsBusyInCalculating = False
        End Try
    End Sub

    ''' <summary>
    ''' Clears periods three to six for every row, including SBCess, 23 and 24; First and Second
    ''' values stay. Totals are neither zeroed nor recomputed here. They keep sums that may include
    ''' the cleared periods until something calls ReCalculate.
    ''' </summary>
    Friend Sub ResetThreeToSix()
        ' The structure matches Reset. A setter that throws ends the clearing at that field, and
        ' the caller gets no signal, so it cannot tell whether every field in periods three to six
        ' was cleared.
        Try
            ' Same suppression as in Reset. Without it, each of the 96 assignments below would run
            ' its own ReCalculate.
            IsBusyInCalculating = True
            ' Example: row 1 holds First 100, Second 50, Third 30, Fourth to Sixth 0 and Total
            ' 180. Afterwards its periods read 100, 50, 0, 0, 0, 0 and its Total still reads 180,
            ' because this method writes no Total and runs no ReCalculate while the flag is True.
            B1_1_Third = 0
            B1_2_Third = 0
            B1_3_Third = 0
            B1_4_Third = 0
            B1_5_Third = 0
            B1_6_Third = 0
            B1_7_Third = 0
            B1_8_Third = 0
            B1_9_Third = 0
            B1_10_Third = 0
            B1_11_Third = 0
            B1_12_Third = 0
            B1_13_Third = 0
            B1_14_Third = 0
            B1_15_Third = 0
            B1_16_Third = 0
            B1_17_Third = 0
            B1_18_Third = 0
            B1_19_Third = 0
            B1_20_Third = 0
            B1_21_Third = 0

            ' This method never assigns First or Second for rows 1 to 21. Their setters do not
            ' run, so those values stay as entered.
            B1_1_Fourth = 0
            B1_2_Fourth = 0
            B1_3_Fourth = 0
            B1_4_Fourth = 0
            B1_5_Fourth = 0
            B1_6_Fourth = 0
            B1_7_Fourth = 0
            B1_8_Fourth = 0
            B1_9_Fourth = 0
            B1_10_Fourth = 0
            B1_11_Fourth = 0
            B1_12_Fourth = 0
            B1_13_Fourth = 0
            B1_14_Fourth = 0
            B1_15_Fourth = 0
            B1_16_Fourth = 0
            B1_17_Fourth = 0
            B1_18_Fourth = 0
            B1_19_Fourth = 0
            B1_20_Fourth = 0
            B1_21_Fourth = 0

            ' This method never assigns a Total field. With the flag True, the numeric setters
            ' shown in this file cannot recompute one either.
            B1_1_Fifth = 0
            B1_2_Fifth = 0
            B1_3_Fifth = 0
            B1_4_Fifth = 0
            B1_5_Fifth = 0
            B1_6_Fifth = 0
            B1_7_Fifth = 0
            B1_8_Fifth = 0
            B1_9_Fifth = 0
            B1_10_Fifth = 0
            B1_11_Fifth = 0
            B1_12_Fifth = 0
            B1_13_Fifth = 0
            B1_14_Fifth = 0
            B1_15_Fifth = 0
            B1_16_Fifth = 0
            B1_17_Fifth = 0
            B1_18_Fifth = 0
            B1_19_Fifth = 0
            B1_20_Fifth = 0
            B1_21_Fifth = 0

            B1_1_Sixth = 0
            B1_2_Sixth = 0
            B1_3_Sixth = 0
            B1_4_Sixth = 0
            B1_5_Sixth = 0
            B1_6_Sixth = 0
            B1_7_Sixth = 0
            B1_8_Sixth = 0
            B1_9_Sixth = 0
            B1_10_Sixth = 0
            B1_11_Sixth = 0
            B1_12_Sixth = 0
            B1_13_Sixth = 0
            B1_14_Sixth = 0
            B1_15_Sixth = 0
            B1_16_Sixth = 0
            B1_17_Sixth = 0
            B1_18_Sixth = 0
            B1_19_Sixth = 0
            B1_20_Sixth = 0
            B1_21_Sixth = 0



            ' Only periods three to six of the SBCess, 23 and 24 rows are cleared; their First,
            ' Second and Total values remain.
            B1_SBCess_Third = 0
            B1_SBCess_Fourth = 0
            B1_SBCess_Fifth = 0
            B1_SBCess_Sixth = 0

            ' Row 23's fourth period is again B1_23_Forth, the same spelling Reset uses.
            B1_23_Third = 0
            B1_23_Forth = 0
            B1_23_Fifth = 0
            B1_23_Sixth = 0

            B1_24_Third = 0
            B1_24_Forth = 0
            B1_24_Fifth = 0
            B1_24_Sixth = 0

            IsBusyInCalculating = False
        Catch ex As Exception

        Finally
            ' As in Reset, this guarantees recalculation resumes after a failure partway through;
            ' the fields cleared so far stay zero.
            IsBusyInCalculating = False
        End Try
    End Sub

    ''' <summary>
    ''' The specification is kept apart from the numeric fields. Its setter has no inequality check
    ''' and no IsBusyInCalculating test, so it behaves the same inside Reset as in normal editing.
    ''' </summary>
    Public Property B12_Specification As String
        Get
            Return m_B12_Specification
        End Get
        Set(value As String)
            ' Only non-empty input is trimmed; Nothing and "" are stored as given. Whitespace-only
            ' text becomes "". Example: "  abc " is stored as "abc".
            If Not String.IsNullOrEmpty(value) Then value = value.Trim
            ' After this assignment the field holds Nothing, "" or trimmed text. The VB = operator
            ' treats Nothing and "" as equal, but a member access such as .Length on the getter's
            ' result fails when it returns Nothing.
            m_B12_Specification = value
            ' Unlike the numeric properties, this raises PropertyChanged on every assignment, even
            ' an unchanged one. It neither sets m_Changed nor triggers ReCalculate, so editing
            ' only the specification leaves m_Changed as it was.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B12_Specification"))
        End Set
    End Property

    ''' <summary>
    ''' Each numeric property wraps a backing field named after it with an m_ prefix. Code in the
    ''' class that writes a backing field directly bypasses the comparison, m_Changed, the event and
    ''' ReCalculate.
    ''' </summary>
    Public Property B1_1_First As Double
        Get
            Return m_B1_1_First
        End Get
        Set(value As Double)
            ' Exact Double comparison, so re-entering the same amount raises no event, leaves
            ' m_Changed alone and skips ReCalculate. NaN never equals itself, so assigning NaN
            ' always counts as a change and always recalculates.
            If m_B1_1_First <> value Then
                ' The field is stored before the event and ReCalculate, so handlers and the
                ' recalculation both read the new amount through the getter.
                m_B1_1_First = value
                ' Set on any real change, including those made by Reset and ResetThreeToSix.
                ' Clearing a section that held data therefore marks it changed.
                m_Changed = True
                ' The name string must match the property name exactly, or bound controls do not
                ' refresh. Every numeric property below repeats this pattern, so a renamed
                ' property needs its string changed too.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_1_First"))
                ' ReCalculate runs only while IsBusyInCalculating is False, which Reset and
                ' ResetThreeToSix set to True while they run. Because the event is raised first, a
                ' screen sees the input change before any total it drives.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' B1_2_First and every numeric property after it copy B1_1_First's setter line for line. Only
    ''' the backing field and the event name differ, so the comments there apply to each.
    ''' </summary>
    Public Property B1_2_First As Double
        Get
            Return m_B1_2_First
        End Get
        Set(value As Double)
            ' Example: with m_B1_2_First at 10, assigning 10 does nothing. Assigning 10.0000001
            ' counts as a change and runs ReCalculate, because the comparison has no tolerance.
            If m_B1_2_First <> value Then
                m_B1_2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_2_First"))
                ' No Try surrounds this call. If ReCalculate throws, the exception reaches the
                ' caller after the new value, m_Changed and the event have already taken effect,
                ' so the field keeps the new amount.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_3_First As Double
        Get
            Return m_B1_3_First
        End Get
        Set(value As Double)
            If m_B1_3_First <> value Then
                m_B1_3_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_3_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_4_First As Double
        Get
            Return m_B1_4_First
        End Get
        Set(value As Double)
            If m_B1_4_First <> value Then
                m_B1_4_First = value
                m_Changed = True
                ' PropertyChanged handlers run before ReCalculate. A handler that reads values
                ' ReCalculate produces sees them as they were before this edit.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_4_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_5_First As Double
        Get
            Return m_B1_5_First
        End Get
        Set(value As Double)
            If m_B1_5_First <> value Then
                m_B1_5_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_5_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_6_First As Double
        Get
            Return m_B1_6_First
        End Get
        Set(value As Double)
            If m_B1_6_First <> value Then
                m_B1_6_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_6_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_7_First As Double
        Get
            Return m_B1_7_First
        End Get
        Set(value As Double)
            If m_B1_7_First <> value Then
                m_B1_7_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_7_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_8_First As Double
        Get
            Return m_B1_8_First
        End Get
        Set(value As Double)
            If m_B1_8_First <> value Then
                m_B1_8_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_8_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_9_First As Double
        Get
            Return m_B1_9_First
        End Get
        Set(value As Double)
            If m_B1_9_First <> value Then
                m_B1_9_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_9_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_10_First As Double
        Get
            Return m_B1_10_First
        End Get
        Set(value As Double)
            If m_B1_10_First <> value Then
                m_B1_10_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_10_First"))
                ' While the flag is False, each assignment that changes a value runs ReCalculate
                ' once. Setting ten cells one after another therefore runs it ten times.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_11_First As Double
        Get
            Return m_B1_11_First
        End Get
        Set(value As Double)
            If m_B1_11_First <> value Then
                m_B1_11_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_11_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_12_First As Double
        Get
            Return m_B1_12_First
        End Get
        Set(value As Double)
            If m_B1_12_First <> value Then
                m_B1_12_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_12_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_13_First As Double
        Get
            Return m_B1_13_First
        End Get
        Set(value As Double)
            If m_B1_13_First <> value Then
                m_B1_13_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_13_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_14_First As Double
        Get
            Return m_B1_14_First
        End Get
        Set(value As Double)
            If m_B1_14_First <> value Then
                m_B1_14_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_14_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_15_First As Double
        Get
            Return m_B1_15_First
        End Get
        Set(value As Double)
            If m_B1_15_First <> value Then
                m_B1_15_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_15_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_16_First As Double
        Get
            Return m_B1_16_First
        End Get
        Set(value As Double)
            If m_B1_16_First <> value Then
                m_B1_16_First = value
                m_Changed = True
                ' A PropertyChanged handler receives only the property name, not the old value.
                ' The old amount is already overwritten when the event fires.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_16_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_17_First As Double
        Get
            Return m_B1_17_First
        End Get
        Set(value As Double)
            If m_B1_17_First <> value Then
                m_B1_17_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_17_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_18_First As Double
        Get
            Return m_B1_18_First
        End Get
        Set(value As Double)
            If m_B1_18_First <> value Then
                m_B1_18_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_18_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_19_First As Double
        Get
            Return m_B1_19_First
        End Get
        Set(value As Double)
            If m_B1_19_First <> value Then
                m_B1_19_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_19_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_20_First As Double
        Get
            Return m_B1_20_First
        End Get
        Set(value As Double)
            If m_B1_20_First <> value Then
                m_B1_20_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_20_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
  
    Public Property B1_21_First As Double
        Get
            Return m_B1_21_First
        End Get
        Set(value As Double)
            If m_B1_21_First <> value Then
                m_B1_21_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_21_First"))
                ' Reset assigns this property 0 while IsBusyInCalculating is True, so this line is
                ' skipped then. The same assignment made from a screen would recalculate.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property B1_1_Second As Double
        Get
            Return m_B1_1_Second
        End Get
        Set(value As Double)
            ' Assigning -0.0 when the field holds 0 is not a change, because the two compare equal
            ' as Doubles. No event is raised and the stored 0 stays.
            If m_B1_1_Second <> value Then
                m_B1_1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_1_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_2_Second As Double
        Get
            Return m_B1_2_Second
        End Get
        Set(value As Double)
            If m_B1_2_Second <> value Then
                m_B1_2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_2_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_3_Second As Double
        Get
            Return m_B1_3_Second
        End Get
        Set(value As Double)
            If m_B1_3_Second <> value Then
                m_B1_3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_3_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_4_Second As Double
        Get
            Return m_B1_4_Second
        End Get
        Set(value As Double)
            If m_B1_4_Second <> value Then
                m_B1_4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_4_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_5_Second As Double
        Get
            Return m_B1_5_Second
        End Get
        Set(value As Double)
            If m_B1_5_Second <> value Then
                m_B1_5_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_5_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_6_Second As Double
        Get
            Return m_B1_6_Second
        End Get
        Set(value As Double)
            If m_B1_6_Second <> value Then
                m_B1_6_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_6_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_7_Second As Double
        Get
            Return m_B1_7_Second
        End Get
        Set(value As Double)
            If m_B1_7_Second <> value Then
                m_B1_7_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_7_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_8_Second As Double
        Get
            Return m_B1_8_Second
        End Get
        Set(value As Double)
            If m_B1_8_Second <> value Then
                m_B1_8_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_8_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_9_Second As Double
        Get
            Return m_B1_9_Second
        End Get
        Set(value As Double)
            If m_B1_9_Second <> value Then
                m_B1_9_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_9_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_10_Second As Double
        Get
            Return m_B1_10_Second
        End Get
        Set(value As Double)
            If m_B1_10_Second <> value Then
                m_B1_10_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_10_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_11_Second As Double
        Get
            Return m_B1_11_Second
        End Get
        Set(value As Double)
            If m_B1_11_Second <> value Then
                m_B1_11_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_11_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_12_Second As Double
        Get
            Return m_B1_12_Second
        End Get
        Set(value As Double)
            If m_B1_12_Second <> value Then
                m_B1_12_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_12_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    Public Property B1_13_Second As Double
        Get
            Return m_B1_13_Second
        End Get
        Set(value As Double)
            If m_B1_13_Second <> value Then
                m_B1_13_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_13_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Doubles hold amounts as binary fractions. A value typed twice compares equal to itself and
    ''' raises nothing, but an amount computed another way can differ in its last bit and count as a
    ''' change.
    ''' </summary>
    Public Property B1_14_Second As Double
        Get
            Return m_B1_14_Second
        End Get
        Set(value As Double)
            If m_B1_14_Second <> value Then
                m_B1_14_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_14_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_15_Second As Double
        Get
            Return m_B1_15_Second
        End Get
        Set(value As Double)
            If m_B1_15_Second <> value Then
                m_B1_15_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_15_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property B1_16_Second As Double
        Get
            Return m_B1_16_Second
        End Get
        Set(value As Double)
            If m_B1_16_Second <> value Then
                m_B1_16_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_16_Second"))
                ' The same suppression rule applies here. Reset assigns this property 0 with the
                ' flag True, while ResetThreeToSix never assigns it, so a Second value entered
                ' here survives that method unchanged.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

End Class
