Option Strict On
Imports System.Xml.Serialization
Imports System.Data.SqlServerCe
Partial Public Class clsPartI32
    Implements System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' The Double properties form a grid named by row and column. The First, Second and Third
    ''' columns each hold the same ten rows: I3_1, I3_2_1, I3_2_2, I3_2_7, I3_3_1 to I3_3_5 and
    ''' I3_4. The Fourth, Fifth and Sixth columns add I3_2_3 to I3_2_6, giving fourteen each and 72
    ''' amounts in all. Code that walks every column must not assume that each row exists in each
    ''' column.
    ''' </summary>
    Public Property I3_1_First() As Double
        Get
            ' Reading returns the field as stored, with no rounding or conversion. It never raises
            ' an event or recalculates, so a bound control can read it repeatedly at no cost;
            ' 1234.567 assigned reads back as 1234.567.
            Return m_I3_1_First
        End Get
        Set(ByVal value As Double)
            ' The comparison also ends feedback loops. A bound control may answer PropertyChanged
            ' by writing the same amount back. That write reaches this test with an equal value
            ' and stops, so the write-back adds no second event and no second recalculation.
            If m_I3_1_First <> value Then
                ' No range or sign check is made, so negative amounts, zero and infinities are
                ' stored as given. Assigning -500 over 0 stores -500 and recalculates. Assigning
                ' Double.PositiveInfinity twice stores it only once, because infinity compares
                ' equal to itself.
                m_I3_1_First = value
                ' These setters only ever set the flag to True and never clear it. Once one cell
                ' has changed, the flag stays True however many later assignments are ignored,
                ' until Changed is set to False.
                m_Changed = True
                ' The event is raised only after the comparison passes. A listener counting
                ' PropertyChanged events therefore sees one per real change to a cell, not one per
                ' assignment.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_First"))
                ' Every differing assignment recalculates the whole object. Writing new values
                ' into ten cells one after another runs ReCalculate ten times, unless
                ' IsBusyInCalculating is True while they are written.
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Each column keeps this row in its own field. Setting I3_2_1_First leaves I3_2_1_Second to
    ''' I3_2_1_Sixth untouched, so any link between the columns of one row can only come from
    ''' ReCalculate.
    ''' </summary>
    Public Property I3_2_1_First() As Double
        Get
            Return m_I3_2_1_First
        End Get
        Set(ByVal value As Double)
            ' The test compares against whatever the field holds now, not against the last value a
            ' screen displayed. If other code has written this cell since, an assignment is
            ' measured against that newer amount.
            If m_I3_2_1_First <> value Then
                m_I3_2_1_First = value
                m_Changed = True
                ' The sender is Me, so a handler attached to several objects can tell which one
                ' changed. A new PropertyChangedEventArgs is built for each change that passes the
                ' comparison.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_1_First"))
                ' ReCalculate receives no argument naming the changed cell, so it cannot learn
                ' from this call which amount moved.
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_2_First() As Double
        Get
            Return m_I3_2_2_First
        End Get
        Set(ByVal value As Double)
            If m_I3_2_2_First <> value Then
                m_I3_2_2_First = value
                ' One flag is shared by every amount cell and the details text. It says that
                ' something differs but not what, so a caller that needs the cell must watch
                ' PropertyChanged instead.
                m_Changed = True
                ' The name passed is this property's own and never an empty string. Listeners that
                ' treat an empty name as a request to refresh everything are therefore not
                ' triggered that way, and only bindings to I3_2_2_First update.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_2_First"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_7_First"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' I3_3_1 to I3_3_5 appear in all six columns, five cells per column and thirty in all. Unlike
    ''' I3_2_3 to I3_2_6, these rows can be walked the same way in every column.
    ''' </summary>
    Public Property I3_3_1_First() As Double
        Get
            Return m_I3_3_1_First
        End Get
        Set(ByVal value As Double)
            If m_I3_3_1_First <> value Then
                m_I3_3_1_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_1_First"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_2_First() As Double
        Get
            Return m_I3_3_2_First
        End Get
        Set(ByVal value As Double)
            If m_I3_3_2_First <> value Then
                m_I3_3_2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_First"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Each setter takes a single Double, and there is no member that sets several cells under one
    ''' notification. A screen bound to many cells refreshes once for each cell that changes.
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' This setter stores only what is assigned and does not add up the rows above it. Like every
    ''' other cell, it can be set directly to any amount.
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Second column starts here with the same ten rows as the First. Each setter raises its
    ''' own name, so a listener can tell the column from PropertyName alone, for example I3_1_Second
    ''' rather than I3_1_First.
    ''' </summary>
    Public Property I3_1_Second() As Double
        Get
            Return m_I3_1_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_1_Second <> value Then
                m_I3_1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_Second"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_2_Second() As Double
        Get
            Return m_I3_2_2_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_2_2_Second <> value Then
                m_I3_2_2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_2_Second"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' With I3_4_Second holding 0, assigning 0 ends at the comparison and Changed is not touched.
    ''' Loading a zero into a cell that already holds zero leaves Changed False if it was False.
    ''' </summary>
    Public Property I3_4_Second() As Double
        Get
            Return m_I3_4_Second
        End Get
        Set(ByVal value As Double)
            If m_I3_4_Second <> value Then
                m_I3_4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Second"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Third column starts here and again holds ten rows. It is the last column without I3_2_3
    ''' to I3_2_6.
    ''' </summary>
    Public Property I3_1_Third() As Double
        Get
            Return m_I3_1_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_1_Third <> value Then
                m_I3_1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_Third"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' No setter reads any other cell. The order in which a caller sets cells matters only through
    ''' ReCalculate and through handlers that react to PropertyChanged.
    ''' </summary>
    Public Property I3_2_1_Third() As Double
        Get
            Return m_I3_2_1_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_2_1_Third <> value Then
                m_I3_2_1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_1_Third"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is the only text property here. It follows the same compare, store, flag and notify
    ''' steps as the amounts, but never calls ReCalculate, so editing the details leaves every
    ''' amount as it was.
    ''' </summary>
    Public Property OtherCreditUtilizedDetails() As String
        Get
            Return m_OtherCreditUtilizedDetails
        End Get
        Set(ByVal value As String)
            ' Visual Basic string comparison treats Nothing and the empty string as equal.
            ' Assigning "" over Nothing, or Nothing over "", is therefore ignored, and the field
            ' keeps whichever of the two it held.
            If m_OtherCreditUtilizedDetails <> value Then
                m_OtherCreditUtilizedDetails = value
                ' Changed is still set, so an edit to the text alone marks the object changed even
                ' though no amount moved.
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("OtherCreditUtilizedDetails"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Education cess paid by CENVAT credit in the paid section (row E2), checked in Validate
    ''' against the credit utilised for education cess.
    ''' </summary>
    Public Property PaidSectionCenvatCreditEduCessTotal() As clsReturnRow
        Get
            Return m_PaidSectionCenvatCreditEduCessTotal
        End Get
        Set(ByVal value As clsReturnRow)
            ' The value is stored without any comparison, so assigning the same row again still
            ' raises PropertyChanged. This setter neither sets Changed nor starts ReCalculate, so
            ' attaching a row does not mark the object changed or update computed amounts by
            ' itself.
            m_PaidSectionCenvatCreditEduCessTotal = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("PaidSectionCenvatCreditEduCessTotal"))
        End Set
    End Property
    ''' <summary>
    ''' CENVAT credit of Part I 3.1 utilised towards education cess (row F5), carried over from
    ''' clsPartI31 by clsReturn.
    ''' </summary>
    Public Property UtilizedSectionCenvatCreditEduCessRow() As clsReturnRow
        Get
            Return m_UtilizedSectionCenvatCreditEduCessRow
        End Get
        Set(ByVal value As clsReturnRow)
            ' This setter follows the same steps as PaidSectionCenvatCreditEduCessTotal: no
            ' comparison, no Changed flag and no ReCalculate. No check is made on the value, so
            ' Nothing is stored as readily as a row.
            m_UtilizedSectionCenvatCreditEduCessRow = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("UtilizedSectionCenvatCreditEduCessRow"))
        End Set
    End Property
    ''' <summary>
    ''' Each amount property is one cell of the section. A different value is stored, the return
    ''' is marked changed, PropertyChanged is raised with this property's name, and then the
    ''' return is recalculated unless a calculation is in progress. Assigning the value already
    ''' held does nothing at all. Every amount property here follows the same steps in the same
    ''' order, so a change to one setter should be made to all of them.
    ''' </summary>
    Public Property I3_2_7_Third() As Double
        Get
            Return m_I3_2_7_Third
        End Get
        Set(ByVal value As Double)
            ' The comparison is exact on Double, so any difference in bits counts as a change.
            ' Assigning 0.1 + 0.2 over a stored 0.3 marks the return changed and recalculates,
            ' because the sum is 0.30000000000000004. NaN never equals itself, so assigning
            ' NaN to a cell that already holds NaN fires the event and a recalculation every
            ' time. Assigning -0.0 over 0.0 compares equal and is ignored.
            If m_I3_2_7_Third <> value Then
                ' The field is written first, so ReCalculate, which runs last, sees the new amount
                ' whenever it reads this cell.
                m_I3_2_7_Third = value
                ' Changed is set before the event is raised, so a handler that reads Changed
                ' already sees True.
                m_Changed = True
                ' Listeners are told after the field holds the new value but before
                ' ReCalculate runs. A handler that reads other amounts of this section may
                ' therefore still see the values from before the recalculation. The literal
                ' must match the property name exactly or bound controls will not refresh, so
                ' renaming the property means renaming this string too.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_7_Third"))
                ' While IsBusyInCalculating is True, an assignment still stores the value,
                ' marks the return changed and raises the event, but starts no recalculation.
                ' This keeps amounts written during a recalculation from starting a nested
                ' one. If the flag is left True, no later edit triggers a recalculation until
                ' it is cleared.
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                ' With no handler attached, RaiseEvent does nothing. An instance used without
                ' a bound screen still stores values and recalculates.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_1_Third"))
                ' An exception thrown by ReCalculate reaches the caller of this setter only
                ' after the value has been stored, Changed set and the event raised. The cell
                ' therefore keeps the new amount even when the recalculation fails.
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_2_Third() As Double
        Get
            Return m_I3_3_2_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_3_2_Third <> value Then
                m_I3_3_2_Third = value
                m_Changed = True
                ' RaiseEvent calls handlers synchronously on the assigning thread. A handler
                ' that assigns another amount of this object runs that setter, including its
                ' own recalculation, before this setter reaches its ReCalculate call.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_2_Third"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_3_3_Third() As Double
        Get
            Return m_I3_3_3_Third
        End Get
        Set(ByVal value As Double)
            ' An assignment made from inside ReCalculate passes through the same comparison. A
            ' computed value equal to what the cell already holds raises no event, and only
            ' computed values that differ reach bound controls.
            If m_I3_3_3_Third <> value Then
                m_I3_3_3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_3_3_Third"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' I3_4_Third closes the Third column. The next property starts the Fourth column, which
    ''' carries four more rows.
    ''' </summary>
    Public Property I3_4_Third() As Double
        Get
            Return m_I3_4_Third
        End Get
        Set(ByVal value As Double)
            If m_I3_4_Third <> value Then
                m_I3_4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Third"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Fourth column starts here and is the first to carry I3_2_3 to I3_2_6. It has fourteen
    ''' cells, against ten in each of the first three columns.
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_1_Fourth() As Double
        Get
            Return m_I3_2_1_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_1_Fourth <> value Then
                m_I3_2_1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_1_Fourth"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_2_2_Fourth() As Double
        Get
            Return m_I3_2_2_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_2_Fourth <> value Then
                m_I3_2_2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_2_Fourth"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' I3_2_3 to I3_2_6 exist only in the Fourth, Fifth and Sixth columns; there are no First,
    ''' Second or Third properties for these rows. Copying one of these rows across all six columns
    ''' must skip the first three.
    ''' </summary>
    Public Property I3_2_3_Fourth() As Double
        Get
            Return m_I3_2_3_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_3_Fourth <> value Then
                m_I3_2_3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_3_Fourth"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' I3_2_6 is the last of the four rows found only in the later columns. I3_2_7, which follows,
    ''' exists in every column.
    ''' </summary>
    Public Property I3_2_6_Fourth() As Double
        Get
            Return m_I3_2_6_Fourth
        End Get
        Set(ByVal value As Double)
            If m_I3_2_6_Fourth <> value Then
                m_I3_2_6_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_2_6_Fourth"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_4_Fourth() As Double
        Get
            Return m_I3_4_Fourth
        End Get
        Set(ByVal value As Double)
            ' For example, with I3_4_Fourth holding 100, assigning 100 returns with no effect.
            ' Assigning 150 stores 150, sets Changed, raises PropertyChanged("I3_4_Fourth")
            ' and then recalculates.
            If m_I3_4_Fourth <> value Then
                m_I3_4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Fourth"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Fifth column starts here with the same fourteen rows as the Fourth.
    ''' </summary>
    Public Property I3_1_Fifth() As Double
        Get
            Return m_I3_1_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_1_Fifth <> value Then
                m_I3_1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_Fifth"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    Public Property I3_4_Fifth() As Double
        Get
            Return m_I3_4_Fifth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_Fifth <> value Then
                m_I3_4_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Fifth"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Sixth column starts here, again with fourteen rows, and is the last column of the grid.
    ''' </summary>
    Public Property I3_1_Sixth() As Double
        Get
            Return m_I3_1_Sixth
        End Get
        Set(ByVal value As Double)
            If m_I3_1_Sixth <> value Then
                m_I3_1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_1_Sixth"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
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
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' This is the last of the 72 amount cells. Its setter runs the same whole-object ReCalculate
    ''' as the first cell's, so a cell's position in the grid makes no difference to what its setter
    ''' does.
    ''' </summary>
    Public Property I3_4_Sixth() As Double
        Get
            Return m_I3_4_Sixth
        End Get
        Set(ByVal value As Double)
            If m_I3_4_Sixth <> value Then
                m_I3_4_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("I3_4_Sixth"))
                If Me.IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    ''' <summary>
    ''' Unlike the amount setters, this one assigns without comparing, raises no PropertyChanged
    ''' and starts no recalculation, so bound controls are not told when the flag flips. Setting
    ''' it to False only clears the flag and leaves every amount as it is. Setting it to True
    ''' marks the return changed without any amount changing.
    ''' </summary>
    Public Property Changed() As Boolean
        Get
            ' Reports True once any amount or the details text has been assigned a differing value
            ' since the flag was last cleared. Assigning either row property leaves the flag as it
            ' was.
            Return m_Changed
        End Get
        Set(ByVal value As Boolean)
            ' The amount setters never read this flag. Clearing it has no effect on recalculation,
            ' and the next differing assignment to any cell or to the details text sets it True
            ' again.
            m_Changed = value
        End Set
    End Property

End Class
