Imports System.ComponentModel

''' <summary>
''' Part C of a return: amounts deposited in advance (C1 service tax, C1.1 Swachh Bharat cess, C1.2
''' Krishi Kalyan cess, C2 education cess, C3 secondary and higher education cess), each by period
''' column with a Total, and the C4 list of challans they were paid by.
''' </summary>
<Serializable()>
Partial Public Class clsPartC
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Raised with the property's own name by every amount setter, by the CChallanList and
    ''' ReturnPeriod setters, and for each Total that ReCalculate changes. ReturnUnitPeriod,
    ''' ErrorMessages and WarningMessages raise nothing.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Row C1 backing fields: six period columns plus a Total that ReCalculate keeps equal to their
    ''' sum. All Doubles start at 0, so a new instance has every total at 0 and passes the amount
    ''' checks in Validate.
    ''' </summary>
    Private m_C1_First, m_C1_Second, m_C1_Third, m_C1_Fourth, m_C1_Fifth, m_C1_Sixth, m_C1_Total As Double
    ''' <summary>
    ''' Row C1.1 fields use the same layout of six columns plus a Total as C1, and the second line
    ''' of ReCalculate sums them.
    ''' </summary>
    Private m_C1_1_First, m_C1_1_Second, m_C1_1_Third, m_C1_1_Fourth, m_C1_1_Fifth, m_C1_1_Sixth, m_C1_1_Total As Double
    ''' <summary>
    ''' Row C1.2 fields, same layout. The period columns are written only through their setters, so
    ''' each write reaches ReCalculate.
    ''' </summary>
    Private m_C1_2_First, m_C1_2_Second, m_C1_2_Third, m_C1_2_Fourth, m_C1_2_Fifth, m_C1_2_Sixth, m_C1_2_Total As Double
    ''' <summary>
    ''' Row C2 fields, same layout as C1.
    ''' </summary>
    Private m_C2_First, m_C2_Second, m_C2_Third, m_C2_Fourth, m_C2_Fifth, m_C2_Sixth, m_C2_Total As Double
    ''' <summary>
    ''' Row C3 fields, same layout as C1. The five rows give thirty amount properties, and each has
    ''' the same setter pattern below.
    ''' </summary>
    Private m_C3_First, m_C3_Second, m_C3_Third, m_C3_Fourth, m_C3_Fifth, m_C3_Sixth, m_C3_Total As Double

    ''' <summary>
    ''' WithEvents lets CChallanList_ListChanged follow whatever list is stored here. Assigning a
    ''' new list, in InitNew or through the CChallanList setter, unhooks the old list and hooks the
    ''' new one.
    ''' </summary>
    Private WithEvents m_CChallanList As BindingList(Of clsCChallans)
    ''' <summary>
    ''' Validate clears and refills this list each time it completes. It holds the errors of this
    ''' part together with the errors reported by its challan rows.
    ''' </summary>
    Private m_ErrorMessages As BindingList(Of clsValidateInfo)
    ''' <summary>
    ''' Validate refills this list alongside ErrorMessages. Only challan rows add warnings here, and
    ''' warnings never make Validate return False.
    ''' </summary>
    Private m_WarningMessages As BindingList(Of clsValidateInfo)
    ''' <summary>
    ''' Dirty flag. It is set by every amount setter that stores a new value, by the CChallanList
    ''' setter and by added, deleted or changed challan rows. Nothing in this class clears it except
    ''' a write through Changed.
    ''' </summary>
    Private m_Changed As Boolean
    ''' <summary>
    ''' Re-entrancy guard for ReCalculate. While it is True, setters still store and announce values
    ''' but skip their nested ReCalculate call, so writing the five Totals does not recurse.
    ''' </summary>
    Private IsBusyInCalculating As Boolean
    ''' <summary>
    ''' Starts at the enum's default value. While it equals Select, Validate adds a critical error
    ''' asking for a return period.
    ''' </summary>
    Private m_ReturnPeriod As enmST_Return_Period
    ''' <summary>
    ''' Starts as Select, so the builders take the two-period layout and Validate skips the
    ''' monthly-only checks until a unit period is set.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select

    ''' <summary>
    ''' A new instance only gets its empty lists; all amounts stay 0 and both period properties keep
    ''' their initial values.
    ''' </summary>
    Public Sub New()
        InitNew()
    End Sub

    ''' <summary>
    ''' Creates only the lists that are missing, so it can be called again after loading.
    ''' </summary>
    Public Sub InitNew()
        ' If creating a list fails, the error is shown in a message box and swallowed, so this
        ' method does not throw to its caller.
        Try
            ' The message lists are set through their plain setters, which raise no event and
            ' leave Changed untouched.
            If ErrorMessages Is Nothing Then ErrorMessages = New BindingList(Of clsValidateInfo)
            If WarningMessages Is Nothing Then WarningMessages = New BindingList(Of clsValidateInfo)
            ' Written to the field rather than the CChallanList property, so a fresh or reloaded
            ' instance is not marked changed and raises no PropertyChanged. The WithEvents field
            ' still hooks ListChanged on the new list.
            If m_CChallanList Is Nothing Then m_CChallanList = New BindingList(Of clsCChallans)
        Catch ex As Exception
            MessageBox.Show("InitNew PartC " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Properties"
    ''' <summary>
    ''' Validate range-checks period columns First and Second for every unit period; it checks the
    ''' other four only when the unit period is Monthly.
    ''' </summary>
    Public Property C1_First() As Double
        Get
            Return m_C1_First
        End Get
        Set(ByVal value As Double)
            ' Writing the value already held does nothing: no dirty flag, no event and no
            ' recalculation. This is what stops ReCalculate's own writes from looping once a total
            ' is already correct.
            If Not m_C1_First = value Then
                m_C1_First = value
                m_Changed = True
                ' The column's own PropertyChanged fires before the recalculation, so a bound view
                ' sees the column update first and the Total second. Example: with all other C1
                ' columns at 0, setting C1_First from 0 to 100 raises "C1_First", then ReCalculate
                ' moves C1_Total from 0 to 100 and raises "C1_Total".
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_First"))
                ' When this setter is reached from inside ReCalculate the guard is True and the
                ' call is skipped. Otherwise every edit at once refreshes all five row totals, not
                ' only this row's.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as C1_First. Values are stored without rounding or bounds, so negative or
    ''' oversized amounts are accepted here and only reported later by Validate.
    ''' </summary>
    Public Property C1_Second() As Double
        Get
            Return m_C1_Second
        End Get
        Set(ByVal value As Double)
            If Not m_C1_Second = value Then
                m_C1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Columns Third to Sixth hold data under any unit period and always count in C1_Total, but
    ''' Validate checks their sign and size only when ReturnUnitPeriod is Monthly.
    ''' </summary>
    Public Property C1_Third() As Double
        Get
            Return m_C1_Third
        End Get
        Set(ByVal value As Double)
            If Not m_C1_Third = value Then
                m_C1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Fourth column, same pattern; its value feeds C1_Total on every edit.
    ''' </summary>
    Public Property C1_Fourth() As Double
        Get
            Return m_C1_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_C1_Fourth = value Then
                m_C1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Fifth column, same pattern as the other C1 columns.
    ''' </summary>
    Public Property C1_Fifth() As Double
        Get
            Return m_C1_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_C1_Fifth = value Then
                m_C1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Sixth and last C1 column; ReCalculate adds it to C1_Total like the others.
    ''' </summary>
    Public Property C1_Sixth() As Double
        Get
            Return m_C1_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_C1_Sixth = value Then
                m_C1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Total is derived rather than entered. Writing it from outside triggers ReCalculate, which
    ''' puts back the sum of the six columns at once. Example: with columns 100 and 250 and the rest
    ''' 0, setting C1_Total to 999 raises "C1_Total" twice and ends at 350.
    ''' </summary>
    Public Property C1_Total() As Double
        Get
            Return m_C1_Total
        End Get
        Set(ByVal value As Double)
            If Not m_C1_Total = value Then
                m_C1_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_Total"))
                ' Inside ReCalculate the guard skips this call, so ReCalculate can use the Total
                ' setter for its own writes.
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Row C1.1 columns behave like C1's. An edit here also recomputes the C1, C1.2, C2 and C3
    ''' totals, but unchanged totals raise nothing because of the equality check.
    ''' </summary>
    Public Property C1_1_First() As Double
        Get
            Return m_C1_1_First
        End Get
        Set(ByVal value As Double)
            If Not m_C1_1_First = value Then
                m_C1_1_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_1_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second C1.1 column; Validate checks it under every unit period.
    ''' </summary>
    Public Property C1_1_Second() As Double
        Get
            Return m_C1_1_Second
        End Get
        Set(ByVal value As Double)
            If Not m_C1_1_Second = value Then
                m_C1_1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_1_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Third C1.1 column; Validate checks it only for Monthly.
    ''' </summary>
    Public Property C1_1_Third() As Double
        Get
            Return m_C1_1_Third
        End Get
        Set(ByVal value As Double)
            If Not m_C1_1_Third = value Then
                m_C1_1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_1_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C1_1_Fourth() As Double
        Get
            Return m_C1_1_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_C1_1_Fourth = value Then
                m_C1_1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_1_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C1_1_Fifth() As Double
        Get
            Return m_C1_1_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_C1_1_Fifth = value Then
                m_C1_1_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_1_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C1_1_Sixth() As Double
        Get
            Return m_C1_1_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_C1_1_Sixth = value Then
                m_C1_1_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_1_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same derived-total behaviour as C1_Total, computed on the second line of ReCalculate.
    ''' </summary>
    Public Property C1_1_Total() As Double
        Get
            Return m_C1_1_Total
        End Get
        Set(ByVal value As Double)
            If Not m_C1_1_Total = value Then
                m_C1_1_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_1_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Row C1.2 columns. Validate labels their messages "C1.2 Row" followed by the column name.
    ''' </summary>
    Public Property C1_2_First() As Double
        Get
            Return m_C1_2_First
        End Get
        Set(ByVal value As Double)
            If Not m_C1_2_First = value Then
                m_C1_2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_2_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C1_2_Second() As Double
        Get
            Return m_C1_2_Second
        End Get
        Set(ByVal value As Double)
            If Not m_C1_2_Second = value Then
                m_C1_2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_2_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C1_2_Third() As Double
        Get
            Return m_C1_2_Third
        End Get
        Set(ByVal value As Double)
            If Not m_C1_2_Third = value Then
                m_C1_2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_2_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C1_2_Fourth() As Double
        Get
            Return m_C1_2_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_C1_2_Fourth = value Then
                m_C1_2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_2_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C1_2_Fifth() As Double
        Get
            Return m_C1_2_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_C1_2_Fifth = value Then
                m_C1_2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_2_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C1_2_Sixth() As Double
        Get
            Return m_C1_2_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_C1_2_Sixth = value Then
                m_C1_2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_2_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Derived from the six C1.2 columns on the third line of ReCalculate; a write from outside is
    ''' replaced by that sum.
    ''' </summary>
    Public Property C1_2_Total() As Double
        Get
            Return m_C1_2_Total
        End Get
        Set(ByVal value As Double)
            If Not m_C1_2_Total = value Then
                m_C1_2_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C1_2_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Row C2 columns, same setter pattern. Validate always checks First and Second, and checks
    ''' Third to Sixth only for Monthly.
    ''' </summary>
    Public Property C2_First() As Double
        Get
            Return m_C2_First
        End Get
        Set(ByVal value As Double)
            If Not m_C2_First = value Then
                m_C2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C2_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C2_Second() As Double
        Get
            Return m_C2_Second
        End Get
        Set(ByVal value As Double)
            If Not m_C2_Second = value Then
                m_C2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C2_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C2_Third() As Double
        Get
            Return m_C2_Third
        End Get
        Set(ByVal value As Double)
            If Not m_C2_Third = value Then
                m_C2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C2_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C2_Fourth() As Double
        Get
            Return m_C2_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_C2_Fourth = value Then
                m_C2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C2_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C2_Fifth() As Double
        Get
            Return m_C2_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_C2_Fifth = value Then
                m_C2_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C2_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C2_Sixth() As Double
        Get
            Return m_C2_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_C2_Sixth = value Then
                m_C2_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C2_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Derived from the six C2 columns. Validate always checks it, even when some of its columns
    ''' were not checked.
    ''' </summary>
    Public Property C2_Total() As Double
        Get
            Return m_C2_Total
        End Get
        Set(ByVal value As Double)
            If Not m_C2_Total = value Then
                m_C2_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C2_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Row C3 columns, the last of the five rows, handled the same way.
    ''' </summary>
    Public Property C3_First() As Double
        Get
            Return m_C3_First
        End Get
        Set(ByVal value As Double)
            If Not m_C3_First = value Then
                m_C3_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C3_First"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C3_Second() As Double
        Get
            Return m_C3_Second
        End Get
        Set(ByVal value As Double)
            If Not m_C3_Second = value Then
                m_C3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C3_Second"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C3_Third() As Double
        Get
            Return m_C3_Third
        End Get
        Set(ByVal value As Double)
            If Not m_C3_Third = value Then
                m_C3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C3_Third"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C3_Fourth() As Double
        Get
            Return m_C3_Fourth
        End Get
        Set(ByVal value As Double)
            If Not m_C3_Fourth = value Then
                m_C3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C3_Fourth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C3_Fifth() As Double
        Get
            Return m_C3_Fifth
        End Get
        Set(ByVal value As Double)
            If Not m_C3_Fifth = value Then
                m_C3_Fifth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C3_Fifth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    Public Property C3_Sixth() As Double
        Get
            Return m_C3_Sixth
        End Get
        Set(ByVal value As Double)
            If Not m_C3_Sixth = value Then
                m_C3_Sixth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C3_Sixth"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Derived from the six C3 columns on the last line of ReCalculate.
    ''' </summary>
    Public Property C3_Total() As Double
        Get
            Return m_C3_Total
        End Get
        Set(ByVal value As Double)
            If Not m_C3_Total = value Then
                m_C3_Total = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("C3_Total"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' C4: the challans by which the advance amounts were deposited.
    ''' </summary>
    Public Property CChallanList() As BindingList(Of clsCChallans)
        Get
            ' Returns the live list, so callers add and remove challans on it directly, and those
            ' edits reach the ListChanged handler.
            Return m_CChallanList
        End Get
        Set(ByVal value As BindingList(Of clsCChallans))
            ' The list is replaced without a sameness check, so assigning the same list again
            ' still marks the part changed and raises the event. If Nothing is assigned,
            ' Validate's loop over the list throws; its handler reports the exception and returns
            ' False.
            m_CChallanList = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("CChallanList"))
        End Set
    End Property

    ''' <summary>
    ''' Only added, deleted or changed items set the dirty flag. A Reset, such as BindingList raises
    ''' on Clear, or a moved item does not, and this handler never clears the flag.
    ''' </summary>
    Private Sub CChallanList_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs) Handles m_CChallanList.ListChanged
        Select Case e.ListChangedType
            ' BindingList raises ItemChanged when an item reports a property change, or when
            ' ResetItem is called on the list.
            Case ListChangedType.ItemAdded, ListChangedType.ItemDeleted, ListChangedType.ItemChanged
                m_Changed = True
        End Select
    End Sub

    ''' <summary>
    ''' Lets the owner read the dirty flag and reset it to False; setting it raises no event.
    ''' </summary>
    Public Property Changed() As Boolean
        Get
            Return m_Changed
        End Get
        Set(ByVal value As Boolean)
            m_Changed = value
        End Set
    End Property

    ''' <summary>
    ''' A change of ReturnPeriod raises PropertyChanged but does not set Changed. In this class only
    ''' Validate reads the value.
    ''' </summary>
    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' The equality check keeps a repeated assignment silent.
            If Not m_ReturnPeriod = value Then
                m_ReturnPeriod = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnPeriod"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' A change raises no event and sets no dirty flag. In Validate the value decides whether
    ''' period columns Third to Sixth are checked.
    ''' </summary>
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            ' The comparison only avoids a redundant store; this setter has nothing else to skip.
            If Not m_ReturnUnitPeriod = value Then
                m_ReturnUnitPeriod = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Replacing the list raises no event. Validate clears and refills whichever list is stored
    ''' here, so a list passed in from outside is emptied by the next completed Validate.
    ''' </summary>
    Public Property ErrorMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Same contract as ErrorMessages: Validate clears and refills this list in place rather than
    ''' assigning a new one.
    ''' </summary>
    Public Property WarningMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Recomputes the row totals C1 to C3, C1.1 and C1.2 from their six period columns.
    ''' </summary>
    Public Sub ReCalculate()
        ' Called from every amount setter and from Validate. A call that arrives while a
        ' recalculation is running returns at once.
        If IsBusyInCalculating Then Exit Sub
        ' The guard is set before the first Total write, so the Total setters skip their own
        ' ReCalculate calls.
        IsBusyInCalculating = True
        Try
            ' Each Total write goes through its setter. An unchanged sum raises nothing; a new sum
            ' marks the part changed and raises PropertyChanged for that Total. Example: C1
            ' columns 100, 250, 0, 0, 0, 0 give C1_Total 350.
            Me.C1_Total = Me.C1_First + Me.C1_Second + Me.C1_Third + Me.C1_Fourth + Me.C1_Fifth + Me.C1_Sixth
            Me.C1_1_Total = Me.C1_1_First + Me.C1_1_Second + Me.C1_1_Third + Me.C1_1_Fourth + Me.C1_1_Fifth + Me.C1_1_Sixth
            Me.C1_2_Total = Me.C1_2_First + Me.C1_2_Second + Me.C1_2_Third + Me.C1_2_Fourth + Me.C1_2_Fifth + Me.C1_2_Sixth
            Me.C2_Total = Me.C2_First + Me.C2_Second + Me.C2_Third + Me.C2_Fourth + Me.C2_Fifth + Me.C2_Sixth
            ' Adding Doubles that have fractions can leave tiny binary remainders in a total.
            ' Validate compares totals after Math.Round, so those remainders do not affect the
            ' 13-digit check.
            Me.C3_Total = Me.C3_First + Me.C3_Second + Me.C3_Third + Me.C3_Fourth + Me.C3_Fifth + Me.C3_Sixth
        Catch ex As Exception
            ' The exception is only shown, not rethrown, so the caller carries on with whatever
            ' totals were written before it.
            MsgBox(ex.Message)
        Finally
            ' Clearing the guard in Finally keeps later edits recalculating, even after an
            ' exception.
            IsBusyInCalculating = False
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates, checks the amounts and the C4 challans, then refills ErrorMessages and
    ''' WarningMessages. Returns True only when no error was found.
    ''' </summary>
    Friend Function Validate() As Boolean
        ' An exception in any check is caught below, shown in a message box and answered with
        ' False. If it happens before the refill at the end, both public message lists keep their
        ' previous contents.
        Try
            ' Errors and warnings are collected in local lists first and copied into the public
            ' lists only at the end, so a check that throws leaves the public lists as they were.
            Dim lst As New List(Of clsValidateInfo)
            Dim lstWarn As New List(Of clsValidateInfo)
            ' Recalculating first makes the Total checks below match the current columns, even if
            ' the totals were loaded or set out of step with them.
            Call ReCalculate()

            ' Each cell gets at most one message. A negative value is reported first, and the size
            ' check runs only for values of 0 or more.
            If C1_First < 0 Then
                lst.Add(New clsValidateInfo(Me, "C1 Row First", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C1_First) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C1 Row First", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            ' The Second column is checked like First, whatever the unit period.
            If C1_Second < 0 Then
                lst.Add(New clsValidateInfo(Me, "C1 Row Second", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C1_Second) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C1 Row Second", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            ' For any unit period other than Monthly, including the initial Select, columns Third
            ' to Sixth are skipped. They still feed C1_Total, which is checked after this block.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If C1_Third < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C1 Row Third", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C1_Third) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C1 Row Third", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C1_Fourth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C1 Row Fourth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C1_Fourth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C1 Row Fourth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C1_Fifth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C1 Row Fifth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C1_Fifth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C1 Row Fifth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C1_Sixth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C1 Row Sixth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C1_Sixth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C1 Row Sixth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
            End If
            ' The Total is checked under every unit period. With columns of 6000000000000 and
            ' 5000000000000, each column passes, but C1_Total of 11000000000000 exceeds the limit
            ' and adds a "C1 Row Total" error.
            If C1_Total < 0 Then
                lst.Add(New clsValidateInfo(Me, "C1 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C1_Total) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C1 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            ' C1.1 follows the same order as C1: First and Second, then Third to Sixth only for
            ' Monthly, then the Total.
            If C1_1_First < 0 Then
                lst.Add(New clsValidateInfo(Me, "C1.1 Row First", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C1_1_First) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C1.1 Row First", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            If C1_1_Second < 0 Then
                lst.Add(New clsValidateInfo(Me, "C1.1 Row Second", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C1_1_Second) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C1.1 Row Second", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            ' Same Monthly-only gate as for C1.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If C1_1_Third < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C1.1 Row Third", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C1_1_Third) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C1.1 Row Third", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C1_1_Fourth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C1.1 Row Fourth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C1_1_Fourth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C1.1 Row Fourth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C1_1_Fifth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C1.1 Row Fifth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C1_1_Fifth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C1.1 Row Fifth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C1_1_Sixth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C1.1 Row Sixth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C1_1_Sixth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C1.1 Row Sixth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
            End If
            If C1_1_Total < 0 Then
                lst.Add(New clsValidateInfo(Me, "C1.1 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C1_1_Total) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C1.1 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            ' C1.2 checks, with the same order and messages as C1.
            If C1_2_First < 0 Then
                lst.Add(New clsValidateInfo(Me, "C1.2 Row First", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C1_2_First) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C1.2 Row First", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            If C1_2_Second < 0 Then
                lst.Add(New clsValidateInfo(Me, "C1.2 Row Second", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C1_2_Second) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C1.2 Row Second", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            ' Same Monthly-only gate for the C1.2 columns Third to Sixth.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If C1_2_Third < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C1.2 Row Third", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C1_2_Third) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C1.2 Row Third", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C1_2_Fourth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C1.2 Row Fourth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C1_2_Fourth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C1.2 Row Fourth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C1_2_Fifth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C1.2 Row Fifth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C1_2_Fifth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C1.2 Row Fifth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C1_2_Sixth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C1.2 Row Sixth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C1_2_Sixth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C1.2 Row Sixth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
            End If
            If C1_2_Total < 0 Then
                lst.Add(New clsValidateInfo(Me, "C1.2 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C1_2_Total) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C1.2 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            ' C2 checks, with the same order and messages.
            If C2_First < 0 Then
                lst.Add(New clsValidateInfo(Me, "C2 Row First", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C2_First) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C2 Row First", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            If C2_Second < 0 Then
                lst.Add(New clsValidateInfo(Me, "C2 Row Second", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C2_Second) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C2 Row Second", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            ' Same Monthly-only gate for the C2 columns Third to Sixth.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If C2_Third < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C2 Row Third", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C2_Third) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C2 Row Third", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C2_Fourth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C2 Row Fourth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C2_Fourth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C2 Row Fourth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C2_Fifth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C2 Row Fifth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C2_Fifth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C2 Row Fifth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C2_Sixth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C2 Row Sixth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C2_Sixth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C2 Row Sixth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
            End If
            If C2_Total < 0 Then
                lst.Add(New clsValidateInfo(Me, "C2 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C2_Total) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C2 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            ' C3 checks, the last of the five amount rows.
            If C3_First < 0 Then
                lst.Add(New clsValidateInfo(Me, "C3 Row First", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C3_First) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C3 Row First", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            If C3_Second < 0 Then
                lst.Add(New clsValidateInfo(Me, "C3 Row Second", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C3_Second) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C3 Row Second", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If
            ' Same Monthly-only gate for the C3 columns Third to Sixth.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If C3_Third < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C3 Row Third", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C3_Third) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C3 Row Third", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C3_Fourth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C3 Row Fourth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C3_Fourth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C3 Row Fourth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C3_Fifth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C3 Row Fifth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C3_Fifth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C3 Row Fifth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
                If C3_Sixth < 0 Then
                    lst.Add(New clsValidateInfo(Me, "C3 Row Sixth", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
                ElseIf Math.Round(C3_Sixth) > 9999999999999 Then
                    lst.Add(New clsValidateInfo(Me, "C3 Row Sixth", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
                End If
            End If
            ' The C3 Total is checked under every unit period, like the other totals.
            If C3_Total < 0 Then
                lst.Add(New clsValidateInfo(Me, "C3 Row Total", String.Format("Column values cannot be less than zero."), ValidationResultType.Error))
            ElseIf Math.Round(C3_Total) > 9999999999999 Then
                lst.Add(New clsValidateInfo(Me, "C3 Row Total", String.Format("Column values cannot exceed 13 digits positive number."), ValidationResultType.Error))
            End If

            ' C4: each challan row is checked by itself; its messages carry the row number.
            Dim aChallanNoList As New List(Of String)
            ' Challans are checked in list order. Row numbers in messages are 1-based, so index 0
            ' is reported as "Row:1".
            For idx As Integer = 0 To Me.CChallanList.Count - 1
                Dim objC4 As clsCChallans = Me.CChallanList.Item(idx)
                ' Each challan validates itself. Its ErrorMessages list is then read for both
                ' errors and warnings, which are sorted by ResultType below.
                objC4.Validate()
                For Each Item As clsValidateInfo In objC4.ErrorMessages
                    ' The row prefix is written onto the challan's own message before the copy is
                    ' taken, so the copy in this part's lists carries it too. Example: a challan
                    ' at index 2 with source "Amount" gives "Row:3- Amount".
                    Item.Source = String.Format("Row:{0}- {1}", idx + 1, Item.Source)
                    ' Messages with any other ResultType go into neither list.
                    If Item.ResultType = ValidationResultType.Error Then
                        lst.Add(Item.Copy)
                    ElseIf Item.ResultType = ValidationResultType.Warning Then
                        lstWarn.Add(Item.Copy)
                    End If
                Next
                ' Duplicates are looked for only among challan numbers that are exactly 20
                ' characters long after trimming. Numbers of any other length are neither compared
                ' nor recorded.
                If (objC4.ChallanNo IsNot Nothing) AndAlso (objC4.ChallanNo.Trim.Length = 20) Then
                    ' The first row with a given number is kept, and every later row with the same
                    ' trimmed number gets an error. Example: if rows 1 and 3 share a number, only
                    ' "Row:3- C4 Challan List" is reported. The comparison is case-sensitive.
                    If aChallanNoList.Contains(objC4.ChallanNo.Trim) Then
                        ' The duplicate error has this part as its owner rather than the challan,
                        ' and its source names the later row.
                        lst.Add(New clsValidateInfo(Me, "Row:" & idx + 1 & "- C4 Challan List", String.Format("Challan No [{0}] has already been added to list.", objC4.ChallanNo.Trim), ValidationResultType.Error))
                    Else
                        aChallanNoList.Add(objC4.ChallanNo.Trim)
                    End If
                End If
            Next

            ' This check runs after all amounts and challans, so its critical error comes last in
            ' ErrorMessages.
            If ReturnPeriod = enmST_Return_Period.Select Then
                Dim str As String = "Critical Error: Return Period Specification not found. Open 'Return Properties' and select Return Period. Click Apply."
                lst.Add(New clsValidateInfo(Me, "Part C ", str, ValidationResultType.Error))
            End If

            ' The lists are cleared and refilled in place, so controls bound to these BindingLists
            ' stay attached and see the new contents through list change events.
            ErrorMessages.Clear()
            For Each er As clsValidateInfo In lst
                ErrorMessages.Add(er)
            Next
            WarningMessages.Clear()
            For Each er As clsValidateInfo In lstWarn
                WarningMessages.Add(er)
            Next
            ' Only errors decide the result; warnings alone still return True.
            Return lst.Count <= 0
        Catch ex As Exception
            ' With a debugger attached the message also shows the stack trace. In either case the
            ' exception is not rethrown.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Validate C ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                MessageBox.Show("Validate C " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' An exception counts as a failed validation.
            Return False
        End Try
    End Function

End Class
