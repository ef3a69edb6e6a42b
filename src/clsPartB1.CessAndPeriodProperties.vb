Option Explicit On
Option Infer Off
Imports System.ComponentModel
Imports ReturnValidation.FormValidation
Imports ReturnValidation.FormValidation.ClsValidation

Partial Public Class clsPartB1
    Implements INotifyPropertyChanged
    ''' <summary>
    ''' B1_20_Total is a single amount with no period columns beside it. Its setter still follows
    ''' the same sequence as every Double property in this class part: exact compare, store, set
    ''' m_Changed, raise PropertyChanged with the property's own name, then call ReCalculate unless
    ''' IsBusyInCalculating is True.
    ''' </summary>
    Public Property B1_20_Total As Double
        Get
            ' The getter returns the backing field as stored, with no rounding and no
            ' recalculation. Reading it while ReCalculate runs gives whatever was last assigned,
            ' even if the totals have not yet been brought up to date.
            Return m_B1_20_Total
        End Get
        Set(value As Double)
            ' Doubles are compared exactly, so assigning the same amount raises no event and no
            ' recalculation. NaN never equals itself, so assigning NaN counts as a change every
            ' time and repeats the event and ReCalculate on each assignment.
            If (m_B1_20_Total = value) Then Exit Property
            ' The field is written before the event is raised, so a PropertyChanged handler that
            ' reads B1_20_Total through the getter gets the new amount rather than the old one.
            m_B1_20_Total = value
            ' The dirty flag is set before the event, so a handler that reads it already sees the
            ' pending change.
            m_Changed = True
            ' The string must match the property name exactly, or bound controls will not refresh.
            ' The event fires before ReCalculate, so a handler that reads other amounts sees them
            ' as they were before this recalculation.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_20_Total"))
            ' A recalculation is started from inside a setter. If it assigns other amounts while
            ' IsBusyInCalculating is False, each of those setters starts ReCalculate again.
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as B1_20_Total: exact compare, dirty flag, notification, then recalculation.
    ''' </summary>
    Public Property B1_21_Total As Double
        Get
            Return m_B1_21_Total
        End Get
        Set(value As Double)
            If (m_B1_21_Total = value) Then Exit Property
            m_B1_21_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_21_Total"))
            ' While IsBusyInCalculating is True, the new amount is stored, flagged and announced
            ' but not recalculated. A caller that sets the flag can therefore assign many amounts
            ' and recalculate once afterwards instead of once per assignment.
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' B1_SBCess_First opens a group of six period columns and a total. The property does not know
    ''' which month or quarter it holds. ColumnHeader derives that label from ReturnUnitPeriod and
    ''' ReturnPeriod, so with Monthly and October_March the First column is labelled "October".
    ''' </summary>
    Public Property B1_SBCess_First As Double
        Get
            Return m_B1_SBCess_First
        End Get
        Set(value As Double)
            ' Inside this setter B1_SBCess_Total is left untouched. The total changes only if
            ' ReCalculate or another caller assigns it.
            If (m_B1_SBCess_First = value) Then Exit Property
            m_B1_SBCess_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_SBCess_First"))
            ' Each column assignment made while IsBusyInCalculating is False starts its own
            ' ReCalculate. Entering all six cess columns one by one therefore runs ReCalculate six
            ' times.
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_SBCess_Second As Double
        Get
            Return m_B1_SBCess_Second
        End Get
        Set(value As Double)
            If (m_B1_SBCess_Second = value) Then Exit Property
            m_B1_SBCess_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_SBCess_Second"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_SBCess_Third As Double
        Get
            Return m_B1_SBCess_Third
        End Get
        Set(value As Double)
            If (m_B1_SBCess_Third = value) Then Exit Property
            m_B1_SBCess_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_SBCess_Third"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' The cess group spells its fourth column "Fourth" in both the property name and the
    ''' notification string, while the B1_23 to B1_27 groups use "Forth". Code that builds these
    ''' names as text must follow each group's own spelling.
    ''' </summary>
    Public Property B1_SBCess_Fourth As Double
        Get
            Return m_B1_SBCess_Fourth
        End Get
        Set(value As Double)
            If (m_B1_SBCess_Fourth = value) Then Exit Property
            m_B1_SBCess_Fourth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_SBCess_Fourth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_SBCess_Fifth As Double
        Get
            Return m_B1_SBCess_Fifth
        End Get
        Set(value As Double)
            If (m_B1_SBCess_Fifth = value) Then Exit Property
            m_B1_SBCess_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_SBCess_Fifth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' In quarterly mode ColumnHeader gives Third to Sixth an empty label, but this setter still
    ''' accepts, stores and announces any amount for the sixth column. The ReturnUnitPeriod setter
    ''' does not clear it when the unit changes.
    ''' </summary>
    Public Property B1_SBCess_Sixth As Double
        Get
            Return m_B1_SBCess_Sixth
        End Get
        Set(value As Double)
            If (m_B1_SBCess_Sixth = value) Then Exit Property
            m_B1_SBCess_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_SBCess_Sixth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' The total has a public setter like the period columns and also triggers ReCalculate when
    ''' assigned. Assigning it directly does not check it against the sum of the six columns.
    ''' </summary>
    Public Property B1_SBCess_Total As Double
        Get
            Return m_B1_SBCess_Total
        End Get
        Set(value As Double)
            ' The comparison is exact, so a total assigned as 100.0 and then as a computed
            ' 99.99999999 counts as a change and triggers another notification and ReCalculate.
            If (m_B1_SBCess_Total = value) Then Exit Property
            m_B1_SBCess_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_SBCess_Total"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' B1_23 through B1_27 repeat the cess layout: six columns named First, Second, Third, Forth,
    ''' Fifth and Sixth, plus a Total, each with the same setter sequence. A column that is added or
    ''' renamed must keep its property name and its notification string identical.
    ''' </summary>
    Public Property B1_23_First As Double
        Get
            Return m_B1_23_First
        End Get
        Set(value As Double)
            If (m_B1_23_First = value) Then Exit Property
            m_B1_23_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_23_First"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_23_Second As Double
        Get
            Return m_B1_23_Second
        End Get
        Set(value As Double)
            If (m_B1_23_Second = value) Then Exit Property
            m_B1_23_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_23_Second"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_23_Third As Double
        Get
            Return m_B1_23_Third
        End Get
        Set(value As Double)
            If (m_B1_23_Third = value) Then Exit Property
            m_B1_23_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_23_Third"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' The name and its notification string use "Forth", matching enmRetCol.Fourth. Renaming one
    ''' without the other breaks the binding for this column.
    ''' </summary>
    Public Property B1_23_Forth As Double
        Get
            Return m_B1_23_Forth
        End Get
        Set(value As Double)
            If (m_B1_23_Forth = value) Then Exit Property
            m_B1_23_Forth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_23_Forth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_23_Fifth As Double
        Get
            Return m_B1_23_Fifth
        End Get
        Set(value As Double)
            If (m_B1_23_Fifth = value) Then Exit Property
            m_B1_23_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_23_Fifth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' ColumnHeader labels this column "September" for Monthly with April_September and "" for any
    ''' quarterly unit. The empty label does not stop this setter from storing and announcing a
    ''' value.
    ''' </summary>
    Public Property B1_23_Sixth As Double
        Get
            Return m_B1_23_Sixth
        End Get
        Set(value As Double)
            If (m_B1_23_Sixth = value) Then Exit Property
            m_B1_23_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_23_Sixth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' Totals and columns can be assigned in any order. With IsBusyInCalculating False, setting all
    ''' six B1_23 columns and then the total to new values triggers ReCalculate seven times, once
    ''' per setter.
    ''' </summary>
    Public Property B1_23_Total As Double
        Get
            Return m_B1_23_Total
        End Get
        Set(value As Double)
            If (m_B1_23_Total = value) Then Exit Property
            m_B1_23_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_23_Total"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' The B1_24 group has the same seven properties as B1_23, and only the field and notification
    ''' names differ. A change to the setter pattern has to be copied into every group by hand.
    ''' </summary>
    Public Property B1_24_First As Double
        Get
            Return m_B1_24_First
        End Get
        Set(value As Double)
            If (m_B1_24_First = value) Then Exit Property
            m_B1_24_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_24_First"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_24_Second As Double
        Get
            Return m_B1_24_Second
        End Get
        Set(value As Double)
            If (m_B1_24_Second = value) Then Exit Property
            m_B1_24_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_24_Second"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_24_Third As Double
        Get
            Return m_B1_24_Third
        End Get
        Set(value As Double)
            If (m_B1_24_Third = value) Then Exit Property
            m_B1_24_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_24_Third"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' This property follows the "Forth" spelling, so a binding or lookup that uses the name
    ''' "B1_24_Fourth" finds no such property.
    ''' </summary>
    Public Property B1_24_Forth As Double
        Get
            Return m_B1_24_Forth
        End Get
        Set(value As Double)
            If (m_B1_24_Forth = value) Then Exit Property
            m_B1_24_Forth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_24_Forth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_24_Fifth As Double
        Get
            Return m_B1_24_Fifth
        End Get
        Set(value As Double)
            If (m_B1_24_Fifth = value) Then Exit Property
            m_B1_24_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_24_Fifth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_24_Sixth As Double
        Get
            Return m_B1_24_Sixth
        End Get
        Set(value As Double)
            If (m_B1_24_Sixth = value) Then Exit Property
            m_B1_24_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_24_Sixth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' The setter stores whatever is assigned, so B1_24_Total can hold a figure unrelated to
    ''' B1_24_First through B1_24_Sixth. Any agreement between them does not come from this
    ''' property.
    ''' </summary>
    Public Property B1_24_Total As Double
        Get
            Return m_B1_24_Total
        End Get
        Set(value As Double)
            If (m_B1_24_Total = value) Then Exit Property
            m_B1_24_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_24_Total"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' With Monthly and April_September, ColumnHeader labels the First column "April". With a
    ''' quarterly unit and the same period it is "Apr-Jun", covering three months in one amount.
    ''' </summary>
    Public Property B1_25_First As Double
        Get
            Return m_B1_25_First
        End Get
        Set(value As Double)
            If (m_B1_25_First = value) Then Exit Property
            m_B1_25_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_25_First"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_25_Second As Double
        Get
            Return m_B1_25_Second
        End Get
        Set(value As Double)
            If (m_B1_25_Second = value) Then Exit Property
            m_B1_25_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_25_Second"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_25_Third As Double
        Get
            Return m_B1_25_Third
        End Get
        Set(value As Double)
            If (m_B1_25_Third = value) Then Exit Property
            m_B1_25_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_25_Third"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_25_Forth As Double
        Get
            Return m_B1_25_Forth
        End Get
        Set(value As Double)
            If (m_B1_25_Forth = value) Then Exit Property
            m_B1_25_Forth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_25_Forth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_25_Fifth As Double
        Get
            Return m_B1_25_Fifth
        End Get
        Set(value As Double)
            If (m_B1_25_Fifth = value) Then Exit Property
            m_B1_25_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_25_Fifth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_25_Sixth As Double
        Get
            Return m_B1_25_Sixth
        End Get
        Set(value As Double)
            If (m_B1_25_Sixth = value) Then Exit Property
            m_B1_25_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_25_Sixth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' No setter in this class part sets m_Changed back to False. After any accepted amount change,
    ''' here or elsewhere, the flag stays True.
    ''' </summary>
    Public Property B1_25_Total As Double
        Get
            Return m_B1_25_Total
        End Get
        Set(value As Double)
            If (m_B1_25_Total = value) Then Exit Property
            m_B1_25_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_25_Total"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_26_First As Double
        Get
            Return m_B1_26_First
        End Get
        Set(value As Double)
            If (m_B1_26_First = value) Then Exit Property
            m_B1_26_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_26_First"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_26_Second As Double
        Get
            Return m_B1_26_Second
        End Get
        Set(value As Double)
            If (m_B1_26_Second = value) Then Exit Property
            m_B1_26_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_26_Second"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_26_Third As Double
        Get
            Return m_B1_26_Third
        End Get
        Set(value As Double)
            If (m_B1_26_Third = value) Then Exit Property
            m_B1_26_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_26_Third"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_26_Forth As Double
        Get
            Return m_B1_26_Forth
        End Get
        Set(value As Double)
            If (m_B1_26_Forth = value) Then Exit Property
            m_B1_26_Forth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_26_Forth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_26_Fifth As Double
        Get
            Return m_B1_26_Fifth
        End Get
        Set(value As Double)
            If (m_B1_26_Fifth = value) Then Exit Property
            m_B1_26_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_26_Fifth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' Negative amounts and zero are stored as given, because the setter applies no range or sign
    ''' check before saving the value and starting ReCalculate.
    ''' </summary>
    Public Property B1_26_Sixth As Double
        Get
            Return m_B1_26_Sixth
        End Get
        Set(value As Double)
            If (m_B1_26_Sixth = value) Then Exit Property
            m_B1_26_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_26_Sixth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_26_Total As Double
        Get
            Return m_B1_26_Total
        End Get
        Set(value As Double)
            If (m_B1_26_Total = value) Then Exit Property
            m_B1_26_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_26_Total"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_27_First As Double
        Get
            Return m_B1_27_First
        End Get
        Set(value As Double)
            If (m_B1_27_First = value) Then Exit Property
            m_B1_27_First = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_27_First"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_27_Second As Double
        Get
            Return m_B1_27_Second
        End Get
        Set(value As Double)
            If (m_B1_27_Second = value) Then Exit Property
            m_B1_27_Second = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_27_Second"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_27_Third As Double
        Get
            Return m_B1_27_Third
        End Get
        Set(value As Double)
            If (m_B1_27_Third = value) Then Exit Property
            m_B1_27_Third = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_27_Third"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_27_Forth As Double
        Get
            Return m_B1_27_Forth
        End Get
        Set(value As Double)
            If (m_B1_27_Forth = value) Then Exit Property
            m_B1_27_Forth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_27_Forth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_27_Fifth As Double
        Get
            Return m_B1_27_Fifth
        End Get
        Set(value As Double)
            If (m_B1_27_Fifth = value) Then Exit Property
            m_B1_27_Fifth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_27_Fifth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    Public Property B1_27_Sixth As Double
        Get
            Return m_B1_27_Sixth
        End Get
        Set(value As Double)
            If (m_B1_27_Sixth = value) Then Exit Property
            m_B1_27_Sixth = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_27_Sixth"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' B1_27_Total is the last amount property in this class part and uses the same exact-compare,
    ''' flag, notify and recalculate sequence as every other total here.
    ''' </summary>
    Public Property B1_27_Total As Double
        Get
            Return m_B1_27_Total
        End Get
        Set(value As Double)
            If (m_B1_27_Total = value) Then Exit Property
            m_B1_27_Total = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("B1_27_Total"))
            If Not IsBusyInCalculating Then ReCalculate()
        End Set
    End Property
    ''' <summary>
    ''' Header text for one column, built from ReturnUnitPeriod and ReturnPeriod. No PropertyChanged
    ''' is raised for this property, so callers must read the headers again after either input
    ''' changes. For example, a non-monthly unit with October_March gives "Oct-Dec", "Jan-Mar", four
    ''' blanks, then "Total".
    ''' </summary>
    Default Friend ReadOnly Property ColumnHeader(Col As enmRetCol) As String
        Get
            ' Only Monthly gives six month labels. Every other ReturnUnitPeriod value takes the
            ' two-column quarterly branch below.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Within Monthly the labels depend on ReturnPeriod: April_September gives April to
                ' September, and October_March gives October to March. For example, Monthly with
                ' April_September and enmRetCol.Fourth returns "July".
                If ReturnPeriod = enmST_Return_Period.April_September Then
                    Select Case Col
                        Case enmRetCol.First : Return "April"
                        Case enmRetCol.Second : Return "May"
                        Case enmRetCol.Third : Return "June"
                        Case enmRetCol.Fourth : Return "July"
                        Case enmRetCol.Fifth : Return "August"
                        Case enmRetCol.Sixth : Return "September"
                        ' Every branch returns "Total" for enmRetCol.Total, so the total column
                        ' keeps its label whatever ReturnUnitPeriod and ReturnPeriod hold.
                        Case enmRetCol.Total : Return "Total"
                    End Select
                ElseIf ReturnPeriod = enmST_Return_Period.October_March Then
                    Select Case Col
                        Case enmRetCol.First : Return "October"
                        Case enmRetCol.Second : Return "November"
                        Case enmRetCol.Third : Return "December"
                        Case enmRetCol.Fourth : Return "January"
                        Case enmRetCol.Fifth : Return "February"
                        Case enmRetCol.Sixth : Return "March"
                        Case enmRetCol.Total : Return "Total"
                    End Select
                Else
                    ' Any ReturnPeriod other than the two named values falls here and gets labels
                    ' covering both halves. For example, enmRetCol.Fourth becomes "Jul/Jan" and
                    ' Sixth becomes "Sep/Mar".
                    Select Case Col
                        Case enmRetCol.First : Return "Apr/Oct"
                        Case enmRetCol.Second : Return "May/Nov"
                        Case enmRetCol.Third : Return "Jun/Dec"
                        Case enmRetCol.Fourth : Return "Jul/Jan"
                        Case enmRetCol.Fifth : Return "Aug/Feb"
                        Case enmRetCol.Sixth : Return "Sep/Mar"
                        Case enmRetCol.Total : Return "Total"
                    End Select
                End If
            Else
                ' Quarterly filing covers each half-year in two quarters, so only First and Second
                ' carry a label.
                If ReturnPeriod = enmST_Return_Period.April_September Then
                    ' With a quarterly unit and April_September, First is "Apr-Jun" and Second is
                    ' "Jul-Sep". Third through Sixth return empty text.
                    Select Case Col
                        Case enmRetCol.First : Return "Apr-Jun"
                        Case enmRetCol.Second : Return "Jul-Sep"
                        ' An empty string, not "?", marks a column that does not apply. Callers
                        ' can tell an unused column from an unknown one this way.
                        Case enmRetCol.Third : Return ""
                        Case enmRetCol.Fourth : Return ""
                        Case enmRetCol.Fifth : Return ""
                        Case enmRetCol.Sixth : Return ""
                        Case enmRetCol.Total : Return "Total"
                    End Select
                ElseIf ReturnPeriod = enmST_Return_Period.October_March Then
                    ' October_March in quarterly mode gives "Oct-Dec" and "Jan-Mar" in the first
                    ' two columns, with the same empty Third to Sixth as the April_September case.
                    Select Case Col
                        Case enmRetCol.First : Return "Oct-Dec"
                        Case enmRetCol.Second : Return "Jan-Mar"
                        Case enmRetCol.Third : Return ""
                        Case enmRetCol.Fourth : Return ""
                        Case enmRetCol.Fifth : Return ""
                        Case enmRetCol.Sixth : Return ""
                        Case enmRetCol.Total : Return "Total"
                    End Select
                Else
                    ' For any other ReturnPeriod in quarterly mode, each of the two used columns
                    ' names both possible quarters, so First reads "Apr-Jun/Oct-Dec".
                    Select Case Col
                        Case enmRetCol.First : Return "Apr-Jun/Oct-Dec"
                        Case enmRetCol.Second : Return "Jul-Sep/Jan-Mar"
                        Case enmRetCol.Third : Return ""
                        Case enmRetCol.Fourth : Return ""
                        Case enmRetCol.Fifth : Return ""
                        Case enmRetCol.Sixth : Return ""
                        Case enmRetCol.Total : Return "Total"
                    End Select
                End If
            End If
            ' Reached only when Col is none of the seven listed enmRetCol values, for example an
            ' integer cast to the enum.
            Return "?"
        End Get
    End Property
    ''' <summary>
    ''' Changing the period raises PropertyChanged but does not set m_Changed or call ReCalculate.
    ''' The amounts stay as they are and only their labels change.
    ''' </summary>
    Public Property ReturnPeriod As enmST_Return_Period
        Get
            ' ColumnHeader reads this property on every call, so the headers follow the new period
            ' as soon as the setter has stored it.
            Return m_ReturnPeriod
        End Get
        Set(value As enmST_Return_Period)
            ' An unchanged value raises no event.
            If (m_ReturnPeriod = value) Then Exit Property
            ' The field is written before PropertyChanged, so a handler that calls ColumnHeader in
            ' response already gets the labels for the new period.
            m_ReturnPeriod = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnPeriod"))
        End Set
    End Property
    ''' <summary>
    ''' Unlike ReturnPeriod, a change here raises no PropertyChanged. Screens bound to this property
    ''' or showing ColumnHeader are not told, so the code that changes it must refresh the labels
    ''' itself.
    ''' </summary>
    Public Property ReturnUnitPeriod As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(value As enReturnUnitPeriod)
            ' An unchanged value exits early. A changed one is stored with no event, no m_Changed
            ' and no ReCalculate, so switching between monthly and quarterly leaves every amount
            ' as it was, including the Third to Sixth amounts that quarterly headers show blank.
            If (m_ReturnUnitPeriod = value) Then Exit Property
            m_ReturnUnitPeriod = value
        End Set
    End Property
    ''' <summary>
    ''' A change here raises PropertyChanged but neither sets m_Changed nor calls ReCalculate, so
    ''' editing only the year does not set the dirty flag.
    ''' </summary>
    Public Property FinancialYear As String
        Get
            Return m_FinancialYear
        End Get
        Set(value As String)
            ' Only non-empty text is trimmed. Nothing and "" are stored as given, and a
            ' whitespace-only value becomes "" after Trim.
            If Not String.IsNullOrEmpty(value) Then value = value.Trim
            ' For example, "  X  " is stored as "X". Nothing is passed through unchanged, so the
            ' getter can return Nothing and readers must allow for it.
            m_FinancialYear = value
            ' There is no equality check, so every assignment raises PropertyChanged, even when
            ' the value is the same.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("FinancialYear"))
        End Set
    End Property
    ''' <summary>
    ''' ErrorMessages holds clsValidateInfo entries in a BindingList, which raises ListChanged when
    ''' items are added or removed. Controls bound to the list therefore follow edits to it, even
    ''' though replacing the whole list is not announced.
    ''' </summary>
    Public Property ErrorMessages As BindingList(Of clsValidateInfo)
        Get
            ' The getter returns the stored list reference itself, so items a caller adds or
            ' removes change the list held by this object.
            Return m_ErrorMessages
        End Get
        Set(value As BindingList(Of clsValidateInfo))
            ' Replacing the list raises no PropertyChanged. Controls bound to the previous list
            ' keep showing it until they are rebound. Nothing is stored until a list is assigned.
            m_ErrorMessages = value
        End Set
    End Property
    Public Property WarningMessages As BindingList(Of clsValidateInfo)
        Get
            ' Warnings are kept in a list separate from ErrorMessages, so code that needs every
            ' validation message has to read both lists.
            Return m_WarningMessages
        End Get
        Set(value As BindingList(Of clsValidateInfo))
            ' Same rule as ErrorMessages: replacing the list is not announced, so add to or clear
            ' the existing list instead if bound controls must follow.
            m_WarningMessages = value
        End Set
    End Property

End Class
