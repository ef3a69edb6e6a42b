Partial Public Class clsPartB2
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Each amount setter runs in the same order: compare, store, flag, notify, then recalculate.
    ''' Assigning an equal value exits early, raising no event, leaving m_Changed alone and running
    ''' no recalculation, so a bound control writing back the same number does not loop. NaN never
    ''' compares equal to itself, so assigning NaN always takes the full path again.
    ''' </summary>
    Public Property B2_SBCess_Second() As Double
        Get
            ' Reading returns the stored field as it is. Nothing is computed or rounded on read,
            ' so the value is whatever the last assignment to m_B2_SBCess_Second left there.
            Return m_B2_SBCess_Second
        End Get
        Set(ByVal value As Double)
            ' Double equality here is exact. Assigning 250 when 250 is stored exits at once, but a
            ' computed 0.1 + 0.2 against a stored 0.3 differs in the last bit and takes the full
            ' path. 0.0 and -0.0 compare equal, so switching between them also exits here.
            If m_B2_SBCess_Second = value Then Exit Property
            ' The field is written before the flag and the event, so any PropertyChanged handler
            ' that reads B2_SBCess_Second back gets the new value rather than the old one.
            m_B2_SBCess_Second = value
            ' m_Changed is set before the event is raised, so handlers already see the object as
            ' changed. No setter in this file sets it back to False.
            m_Changed = True
            ' The name string must match the property name exactly, because bound controls look up
            ' the property by that text. A different string would refresh some other binding or
            ' none. When no handler is attached, RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_SBCess_Second"))
            ' Recalculation comes after the event, so PropertyChanged handlers have already seen
            ' the new value. The call is skipped while IsBusyInCalculating is True.
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_SBCess_Third() As Double
        Get
            Return m_B2_SBCess_Third
        End Get
        Set(ByVal value As Double)
            If m_B2_SBCess_Third = value Then Exit Property
            m_B2_SBCess_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_SBCess_Third"))
            ' The guard is checked on each assignment, so code that sets several amounts in a row
            ' while IsBusyInCalculating is False runs ReCalculate once for each amount that
            ' actually changes. Filling six columns with six new values means six recalculations.
            ' With IsBusyInCalculating True, the setters still store, flag and notify, and only
            ' the recalculation is skipped. Nothing in this setter runs it later.
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_SBCess_Fourth() As Double
        Get
            Return m_B2_SBCess_Fourth
        End Get
        Set(ByVal value As Double)
            ' If a PropertyChanged handler throws, the exception leaves the setter after the field
            ' and m_Changed were already updated. The new value is kept, but ReCalculate is not
            ' reached for this assignment.
            If m_B2_SBCess_Fourth = value Then Exit Property
            m_B2_SBCess_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_SBCess_Fourth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_SBCess_Fifth() As Double
        Get
            Return m_B2_SBCess_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B2_SBCess_Fifth = value Then Exit Property
            m_B2_SBCess_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_SBCess_Fifth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_SBCess_Sixth() As Double
        Get
            Return m_B2_SBCess_Sixth
        End Get
        Set(ByVal value As Double)
            ' Each amount has its own field, and no setter in this file writes to any amount but
            ' its own. Changing Sixth leaves First to Fifth and Total untouched until ReCalculate
            ' runs.
            If m_B2_SBCess_Sixth = value Then Exit Property
            m_B2_SBCess_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_SBCess_Sixth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' Total is settable and takes the same path as the column amounts. Assigning a different value
    ''' marks the section changed and, unless IsBusyInCalculating is set, calls ReCalculate as well.
    ''' </summary>
    Public Property B2_SBCess_Total() As Double
        Get
            ' The total is returned as stored, not summed from First to Sixth on read. It matches
            ' them only if some assignment made it so.
            Return m_B2_SBCess_Total
        End Get
        Set(ByVal value As Double)
            ' Nothing here checks the new total against First to Sixth, so a directly assigned
            ' total is stored as given. With IsBusyInCalculating False, ReCalculate runs straight
            ' afterwards.
            If m_B2_SBCess_Total = value Then Exit Property
            m_B2_SBCess_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_SBCess_Total"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' Row 23 amounts. First to Sixth line up with the columns named by ColumnHeader. When
    ''' ReturnUnitPeriod is not Monthly, only First and Second have a heading.
    ''' </summary>
    Public Property B2_23_First() As Double
        Get
            Return m_B2_23_First
        End Get
        Set(ByVal value As Double)
            ' Every row writes the same single m_Changed field, so a change in any row, or in the
            ' SBCess amounts, marks the whole object as changed rather than one row.
            If m_B2_23_First = value Then Exit Property
            m_B2_23_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_23_First"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_23_Second() As Double
        Get
            Return m_B2_23_Second
        End Get
        Set(ByVal value As Double)
            If m_B2_23_Second = value Then Exit Property
            m_B2_23_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_23_Second"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_23_Third() As Double
        Get
            Return m_B2_23_Third
        End Get
        Set(ByVal value As Double)
            If m_B2_23_Third = value Then Exit Property
            m_B2_23_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_23_Third"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' In rows 23 to 27 the fourth column is spelled Forth in both the property name and the event
    ''' text, while the SBCess row uses Fourth. Code that binds to or looks up these amounts by name
    ''' must use each row's own spelling. This amount sits in the column ColumnHeader returns for
    ''' enmRetCol.Fourth.
    ''' </summary>
    Public Property B2_23_Forth() As Double
        Get
            Return m_B2_23_Forth
        End Get
        Set(ByVal value As Double)
            If m_B2_23_Forth = value Then Exit Property
            m_B2_23_Forth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_23_Forth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_23_Fifth() As Double
        Get
            Return m_B2_23_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B2_23_Fifth = value Then Exit Property
            m_B2_23_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_23_Fifth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_23_Sixth() As Double
        Get
            Return m_B2_23_Sixth
        End Get
        Set(ByVal value As Double)
            If m_B2_23_Sixth = value Then Exit Property
            m_B2_23_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_23_Sixth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' Like every Total here, assigning a different value runs the same store, flag, notify and
    ''' recalculate sequence as the column amounts.
    ''' </summary>
    Public Property B2_23_Total() As Double
        Get
            Return m_B2_23_Total
        End Get
        Set(ByVal value As Double)
            If m_B2_23_Total = value Then Exit Property
            m_B2_23_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_23_Total"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' Row 24 follows the layout of row 23: six period amounts under the ColumnHeader columns, then
    ''' a Total, each with its own field and event name.
    ''' </summary>
    Public Property B2_24_First() As Double
        Get
            Return m_B2_24_First
        End Get
        Set(ByVal value As Double)
            If m_B2_24_First = value Then Exit Property
            m_B2_24_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_24_First"))
            ' ReCalculate is called with no argument naming the row or the column, so a change to
            ' any amount in any row leads to the same call.
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_24_Second() As Double
        Get
            Return m_B2_24_Second
        End Get
        Set(ByVal value As Double)
            If m_B2_24_Second = value Then Exit Property
            m_B2_24_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_24_Second"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_24_Third() As Double
        Get
            Return m_B2_24_Third
        End Get
        Set(ByVal value As Double)
            If m_B2_24_Third = value Then Exit Property
            m_B2_24_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_24_Third"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_24_Forth() As Double
        Get
            Return m_B2_24_Forth
        End Get
        Set(ByVal value As Double)
            If m_B2_24_Forth = value Then Exit Property
            m_B2_24_Forth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_24_Forth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_24_Fifth() As Double
        Get
            Return m_B2_24_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B2_24_Fifth = value Then Exit Property
            m_B2_24_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_24_Fifth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_24_Sixth() As Double
        Get
            Return m_B2_24_Sixth
        End Get
        Set(ByVal value As Double)
            If m_B2_24_Sixth = value Then Exit Property
            m_B2_24_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_24_Sixth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_24_Total() As Double
        Get
            Return m_B2_24_Total
        End Get
        Set(ByVal value As Double)
            ' The total is compared exactly like the column amounts, so a total that differs only
            ' by rounding, such as 1000 against 999.9999999, still counts as a change and triggers
            ' the full sequence.
            If m_B2_24_Total = value Then Exit Property
            m_B2_24_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_24_Total"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' Row 25 repeats the pattern of rows 23 and 24, and only the field names and event text
    ''' differ. When a block is copied for a new row, the m_B2_25 fields and each "B2_25" string
    ''' have to be renamed together, or the event will name the wrong property.
    ''' </summary>
    Public Property B2_25_First() As Double
        Get
            Return m_B2_25_First
        End Get
        Set(ByVal value As Double)
            If m_B2_25_First = value Then Exit Property
            m_B2_25_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_25_First"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_25_Second() As Double
        Get
            Return m_B2_25_Second
        End Get
        Set(ByVal value As Double)
            If m_B2_25_Second = value Then Exit Property
            m_B2_25_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_25_Second"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_25_Third() As Double
        Get
            Return m_B2_25_Third
        End Get
        Set(ByVal value As Double)
            If m_B2_25_Third = value Then Exit Property
            m_B2_25_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_25_Third"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_25_Forth() As Double
        Get
            Return m_B2_25_Forth
        End Get
        Set(ByVal value As Double)
            If m_B2_25_Forth = value Then Exit Property
            m_B2_25_Forth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_25_Forth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_25_Fifth() As Double
        Get
            Return m_B2_25_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B2_25_Fifth = value Then Exit Property
            m_B2_25_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_25_Fifth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_25_Sixth() As Double
        Get
            Return m_B2_25_Sixth
        End Get
        Set(ByVal value As Double)
            If m_B2_25_Sixth = value Then Exit Property
            m_B2_25_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_25_Sixth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_25_Total() As Double
        Get
            Return m_B2_25_Total
        End Get
        Set(ByVal value As Double)
            If m_B2_25_Total = value Then Exit Property
            m_B2_25_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_25_Total"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_26_First() As Double
        Get
            Return m_B2_26_First
        End Get
        Set(ByVal value As Double)
            If m_B2_26_First = value Then Exit Property
            m_B2_26_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_26_First"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_26_Second() As Double
        Get
            Return m_B2_26_Second
        End Get
        Set(ByVal value As Double)
            If m_B2_26_Second = value Then Exit Property
            m_B2_26_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_26_Second"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_26_Third() As Double
        Get
            Return m_B2_26_Third
        End Get
        Set(ByVal value As Double)
            If m_B2_26_Third = value Then Exit Property
            m_B2_26_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_26_Third"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_26_Forth() As Double
        Get
            Return m_B2_26_Forth
        End Get
        Set(ByVal value As Double)
            If m_B2_26_Forth = value Then Exit Property
            m_B2_26_Forth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_26_Forth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_26_Fifth() As Double
        Get
            Return m_B2_26_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B2_26_Fifth = value Then Exit Property
            m_B2_26_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_26_Fifth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_26_Sixth() As Double
        Get
            Return m_B2_26_Sixth
        End Get
        Set(ByVal value As Double)
            If m_B2_26_Sixth = value Then Exit Property
            m_B2_26_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_26_Sixth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_26_Total() As Double
        Get
            Return m_B2_26_Total
        End Get
        Set(ByVal value As Double)
            If m_B2_26_Total = value Then Exit Property
            m_B2_26_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_26_Total"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' Row 27 is the last numbered row here. Like the others, it has First to Sixth, with the Forth
    ''' spelling, and a Total.
    ''' </summary>
    Public Property B2_27_First() As Double
        Get
            Return m_B2_27_First
        End Get
        Set(ByVal value As Double)
            If m_B2_27_First = value Then Exit Property
            m_B2_27_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_27_First"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_27_Second() As Double
        Get
            Return m_B2_27_Second
        End Get
        Set(ByVal value As Double)
            If m_B2_27_Second = value Then Exit Property
            m_B2_27_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_27_Second"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_27_Third() As Double
        Get
            Return m_B2_27_Third
        End Get
        Set(ByVal value As Double)
            If m_B2_27_Third = value Then Exit Property
            m_B2_27_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_27_Third"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_27_Forth() As Double
        Get
            Return m_B2_27_Forth
        End Get
        Set(ByVal value As Double)
            If m_B2_27_Forth = value Then Exit Property
            m_B2_27_Forth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_27_Forth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_27_Fifth() As Double
        Get
            Return m_B2_27_Fifth
        End Get
        Set(ByVal value As Double)
            If m_B2_27_Fifth = value Then Exit Property
            m_B2_27_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_27_Fifth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_27_Sixth() As Double
        Get
            Return m_B2_27_Sixth
        End Get
        Set(ByVal value As Double)
            If m_B2_27_Sixth = value Then Exit Property
            m_B2_27_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_27_Sixth"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property
    Public Property B2_27_Total() As Double
        Get
            Return m_B2_27_Total
        End Get
        Set(ByVal value As Double)
            If m_B2_27_Total = value Then Exit Property
            m_B2_27_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("B2_27_Total"))
            If IsBusyInCalculating = False Then Call ReCalculate()
        End Set
    End Property

    ''' <summary>
    ''' This is the default property, so instance(col) returns the heading text. The text depends on
    ''' both ReturnUnitPeriod and ReturnPeriod. Neither setter raises a change notice for
    ''' ColumnHeader, so a grid showing these headings has to read them again after either one
    ''' changes.
    ''' </summary>
    Default Friend ReadOnly Property ColumnHeader(ByVal Col As enmRetCol) As String
        Get

            ' Every unit period other than Monthly falls into the two-column layout in the Else
            ' branch below.
            If Me.ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' In the Monthly layout each of the six columns is one month, and ReturnPeriod
                ' picks the set: April_September gives April to September, and October_March gives
                ' October to March.
                If ReturnPeriod = enmST_Return_Period.April_September Then

                    ' Col is matched against each enmRetCol member in turn, and the matching Case
                    ' returns at once, so nothing later in the property runs for a known column.
                    Select Case Col
                        Case enmRetCol.First
                            ' The month names are fixed English text. This property never reads
                            ' FinancialYear, so the headings are the same for every year.
                            Return "April"
                        Case enmRetCol.Second
                            Return "May"
                        Case enmRetCol.Third
                            Return "June"
                        Case enmRetCol.Fourth
                            Return "July"
                        Case enmRetCol.Fifth
                            Return "August"
                        Case enmRetCol.Sixth
                            Return "September"
                        Case enmRetCol.Total
                            ' Total gets the same text in every layout and period, so only the six
                            ' period columns vary.
                            Return "Total"
                    End Select

                ElseIf ReturnPeriod = enmST_Return_Period.October_March Then

                    ' The October_March months cross the year end, so Fourth is January. Trace:
                    ' ReturnUnitPeriod Monthly, ReturnPeriod October_March and Col Fourth land
                    ' here and return "January".
                    Select Case Col
                        Case enmRetCol.First
                            Return "October"
                        Case enmRetCol.Second
                            Return "November"
                        Case enmRetCol.Third
                            Return "December"
                        Case enmRetCol.Fourth
                            Return "January"
                        Case enmRetCol.Fifth
                            Return "February"
                        Case enmRetCol.Sixth
                            Return "March"
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                Else
                    ' Any ReturnPeriod other than the two half-years gets labels naming both
                    ' halves, so First shows "Apr/Oct" and Sixth shows "Sep/Mar".
                    Select Case Col
                        ' The combined labels put the April half before the slash and the October
                        ' half after it, in the same column order as the two branches above.
                        Case enmRetCol.First
                            Return "Apr/Oct"
                        Case enmRetCol.Second
                            Return "May/Nov"
                        Case enmRetCol.Third
                            Return "Jun/Dec"
                        Case enmRetCol.Fourth
                            Return "Jul/Jan"
                        Case enmRetCol.Fifth
                            Return "Aug/Feb"
                        Case enmRetCol.Sixth
                            Return "Sep/Mar"
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                End If
            Else
                ' Only First and Second get a heading in this layout. Third to Sixth return an
                ' empty string rather than "?", and Total is always "Total".
                If ReturnPeriod = enmST_Return_Period.April_September Then

                    ' Outside Monthly, the half-year is split into two quarters. For
                    ' April_September, First is "Apr-Jun" and Second is "Jul-Sep", so amounts held
                    ' in Third to Sixth have no heading of their own.
                    Select Case Col
                        Case enmRetCol.First
                            Return "Apr-Jun"
                        Case enmRetCol.Second
                            Return "Jul-Sep"
                        Case enmRetCol.Third
                            ' Returning an empty heading instead of "?" separates a column that
                            ' exists but has no period in this layout from a Col value outside
                            ' enmRetCol.
                            Return ""
                        Case enmRetCol.Fourth
                            Return ""
                        Case enmRetCol.Fifth
                            Return ""
                        Case enmRetCol.Sixth
                            Return ""
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                ElseIf ReturnPeriod = enmST_Return_Period.October_March Then

                    ' For October_March the quarters are "Oct-Dec" and "Jan-Mar": the same months
                    ' as the Monthly October_March headings, grouped three at a time.
                    Select Case Col
                        Case enmRetCol.First
                            Return "Oct-Dec"
                        Case enmRetCol.Second
                            Return "Jan-Mar"
                        Case enmRetCol.Third
                            Return ""
                        Case enmRetCol.Fourth
                            Return ""
                        Case enmRetCol.Fifth
                            Return ""
                        Case enmRetCol.Sixth
                            Return ""
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                Else
                    ' Any ReturnPeriod other than the two half-years gets combined quarter labels
                    ' here too, so First shows "Apr-Jun/Oct-Dec" and Second shows
                    ' "Jul-Sep/Jan-Mar".
                    Select Case Col
                        Case enmRetCol.First
                            Return "Apr-Jun/Oct-Dec"
                        Case enmRetCol.Second
                            Return "Jul-Sep/Jan-Mar"
                        Case enmRetCol.Third
                            Return ""
                        Case enmRetCol.Fourth
                            Return ""
                        Case enmRetCol.Fifth
                            Return ""
                        Case enmRetCol.Sixth
                            Return ""
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                End If

            End If
            ' Reached only when Col matches none of the enmRetCol cases above, for example a value
            ' converted from an integer outside the enum.
            Return "?"
        End Get
    End Property

    ''' <summary>
    ''' Raises PropertyChanged but neither sets m_Changed nor calls ReCalculate, so the stored
    ''' amounts stay as they are when the half-year switches.
    ''' </summary>
    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' Enum values compare by their underlying number, so assigning the current half-year
            ' exits without an event.
            If m_ReturnPeriod = value Then Exit Property
            m_ReturnPeriod = value
            ' Only "ReturnPeriod" is announced, and the amounts keep their numbers. Values entered
            ' while April_September was set now sit under the October_March headings the next time
            ' ColumnHeader is read.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ReturnPeriod"))
        End Set
    End Property
    Public Property FinancialYear() As String
        Get
            ' Returns whatever the setter stored: Nothing, an empty string, or a trimmed string.
            Return m_FinancialYear
        End Get
        Set(ByVal value As String)
            ' Nothing and empty strings are stored unchanged. Any other value is trimmed, so "
            ' abc " is kept as "abc" and a string of spaces becomes empty.
            If String.IsNullOrEmpty(value) = False Then
                value = value.Trim
            End If

            ' No format is checked, and whatever text is left after the trim is stored. Unlike the
            ' amount setters, this setter leaves m_Changed alone and never calls ReCalculate.
            m_FinancialYear = value
            ' There is no equality check in this setter, so every assignment raises
            ' PropertyChanged, even one with the same text.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("FinancialYear"))
        End Set
    End Property

    ''' <summary>
    ''' Switching between Monthly and any other value changes which headings ColumnHeader returns.
    ''' This setter raises no PropertyChanged, leaves m_Changed alone and runs no recalculation.
    ''' </summary>
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            ' ColumnHeader reads this property on every call and caches nothing, so its headings
            ' follow the current value straight away.
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            ' Like ReturnPeriod, this compares enum values exactly, so assigning the current unit
            ' period does nothing at all.
            If m_ReturnUnitPeriod = value Then Exit Property
            ' After this assignment the next ColumnHeader call takes the other layout. Switching
            ' from Monthly to any other value turns the Third to Sixth headings into empty
            ' strings, and First becomes a quarter such as "Apr-Jun".
            m_ReturnUnitPeriod = value
        End Set
    End Property

    ''' <summary>
    ''' The setter replaces the list reference without raising PropertyChanged, so controls bound
    ''' through this property are not told about the new list.
    ''' </summary>
    Public Property ErrorMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            ' The getter hands out the stored list itself, so items added or removed through it
            ' change this object's list. BindingList raises its own ListChanged for those edits,
            ' even though replacing the whole list raises nothing here.
            Return m_ErrorMessages
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsValidateInfo))
            ' Any list, or Nothing, is stored as given, and the getter then returns that same
            ' reference.
            m_ErrorMessages = value
        End Set
    End Property
    ''' <summary>
    ''' Like ErrorMessages, replacing this list raises no PropertyChanged, so bound controls are not
    ''' told about the new list.
    ''' </summary>
    Public Property WarningMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            ' WarningMessages uses a separate field from ErrorMessages, so the two lists stay
            ' apart unless the same instance is assigned to both.
            Return m_WarningMessages
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property
End Class
