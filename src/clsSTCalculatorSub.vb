' Defines data-bound objects for a calculator screen: a serializable structure holding
' column-header captions and a unit period, a calculator object holding service details, a return
' period and two lists of notification rows, and the row type used in those lists. Each type
' raises PropertyChanged so bound controls can refresh. Each property except Changed, the message
' lists and the two notification lists raises it only when the value differs. The calculator and
' each row keep their own ErrorMessages and WarningMessages lists. Validate refreshes these lists
' in place, and the constructors must create them before the first Validate call.
Imports System.Data.DataTableExtensions
Imports System.ComponentModel

''' <summary>
''' A value type that carries a unit period and eight header captions. Setting a property on a copy
''' changes only that copy and raises the event on the copy.
''' </summary>
<Serializable()>
Public Structure stcColumnHeaders
    Implements INotifyPropertyChanged

    Private m_ReturnUnitPeriod As enReturnUnitPeriod
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(value As enReturnUnitPeriod)
            ' The comparison stops repeated sets of the same value from raising PropertyChanged,
            ' so bound controls are not refreshed for nothing.
            If m_ReturnUnitPeriod <> value Then
                m_ReturnUnitPeriod = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnUnitPeriod"))
            End If
        End Set
    End Property

    Private m_PeriodHeader As String
    Public Property PeriodHeader() As String
        Get
            Return m_PeriodHeader
        End Get
        Set(ByVal value As String)
            ' VB string comparison treats Nothing and "" as equal, so moving between those two
            ' values raises no event.
            If m_PeriodHeader <> value Then
                m_PeriodHeader = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PeriodHeader"))
            End If
        End Set
    End Property

    Private m_ColumnHeaderFirst As String
    Public Property ColumnHeaderFirst() As String
        Get
            Return m_ColumnHeaderFirst
        End Get
        Set(ByVal value As String)
            If m_ColumnHeaderFirst <> value Then
                m_ColumnHeaderFirst = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnHeaderFirst"))
            End If
        End Set
    End Property

    Private m_ColumnHeaderSecond As String
    Public Property ColumnHeaderSecond() As String
        Get
            Return m_ColumnHeaderSecond
        End Get
        Set(ByVal value As String)
            If m_ColumnHeaderSecond <> value Then
                m_ColumnHeaderSecond = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnHeaderSecond"))
            End If
        End Set
    End Property

    Private m_ColumnHeaderThird As String
    Public Property ColumnHeaderThird() As String
        Get
            Return m_ColumnHeaderThird
        End Get
        Set(ByVal value As String)
            If m_ColumnHeaderThird <> value Then
                m_ColumnHeaderThird = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnHeaderThird"))
            End If
        End Set
    End Property

    Private m_ColumnHeaderFourth As String
    Public Property ColumnHeaderFourth() As String
        Get
            Return m_ColumnHeaderFourth
        End Get
        Set(ByVal value As String)
            If m_ColumnHeaderFourth <> value Then
                m_ColumnHeaderFourth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnHeaderFourth"))
            End If
        End Set
    End Property

    Private m_ColumnHeaderFifth As String
    Public Property ColumnHeaderFifth() As String
        Get
            Return m_ColumnHeaderFifth
        End Get
        Set(ByVal value As String)
            If m_ColumnHeaderFifth <> value Then
                m_ColumnHeaderFifth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnHeaderFifth"))
            End If
        End Set
    End Property

    Private m_ColumnHeaderSixth As String
    Public Property ColumnHeaderSixth() As String
        Get
            Return m_ColumnHeaderSixth
        End Get
        Set(ByVal value As String)
            If m_ColumnHeaderSixth <> value Then
                m_ColumnHeaderSixth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnHeaderSixth"))
            End If
        End Set
    End Property

    Private m_ColumnHeaderTotal As String
    Public Property ColumnHeaderTotal() As String
        Get
            Return m_ColumnHeaderTotal
        End Get
        Set(ByVal value As String)
            If m_ColumnHeaderTotal <> value Then
                m_ColumnHeaderTotal = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ColumnHeaderTotal"))
            End If
        End Set
    End Property

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Structure

''' <summary>
''' Holds the calculator's inputs and its validation state. Recalculate is the guarded entry point
''' to Validate.
''' </summary>
<Serializable()>
Public Class clsAbtExcCalculator
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Plain flag with no change notification; nothing in this class sets it, so callers own its
    ''' meaning.
    ''' </summary>
    Private m_Changed As Boolean
    Public Property Changed() As Boolean
        Get
            Return m_Changed
        End Get
        Set(value As Boolean)
            m_Changed = value
        End Set
    End Property

    ''' <summary>
    ''' The busy flag stops a nested call, such as one triggered from a PropertyChanged handler
    ''' during validation, from running Validate again while a run is already in progress.
    ''' </summary>
    Public Sub Recalculate()
        If IsBusyInCalculating Then Return
        Try
            IsBusyInCalculating = True
            Validate()
        Catch ex As Exception
            MessageBox.Show("Recalculate CalCul " & ex.Message)
            'Calculate failed
        Finally
            ' The flag is reset in Finally, so an exception cannot leave the object stuck refusing
            ' every later Recalculate.
            IsBusyInCalculating = False
        End Try
    End Sub
    Private IsBusyInCalculating As Boolean = False

    '_______________ Binding Fields____________
    Private m_ErrorMessages As BindingList(Of clsValidateInfo)
    ''' <summary>
    ''' Bound to a grid. Validate clears and refills this same instance instead of replacing it, so
    ''' existing bindings keep working.
    ''' </summary>
    Public Property ErrorMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property

    Private m_WarningMessages As BindingList(Of clsValidateInfo)
    Public Property WarningMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Collects messages into local lists first, then copies them into the bound lists in one pass.
    ''' Returns True only when no error was collected; warnings never affect the result. Any
    ''' exception is shown to the user and counts as a failed validation.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            Dim vErrorMessages As New List(Of clsValidateInfo)
            Dim vWarningMessages As New List(Of clsValidateInfo)

            'Copy validation info to data-binded arraylist
            '1) Reset Error matrix

            'Change in Validation procedure for newer inserted fields displays the old messages.
            'So the default errormessages({used for the grid ErrorMessages} )has to be cleared before
            'adding any new error message to it.Then the current error message is added to ErrorMessage
            'for display in the Grid until no Errors exist
            ErrorMessages.Clear() 'Complete Reset
            ' As written, nothing is added to vErrorMessages here, so the bound error list ends up
            ' empty and the function returns True unless Clear or Add throws.
            For Each eItem As clsValidateInfo In vErrorMessages
                ErrorMessages.Add(eItem)
            Next
            WarningMessages.Clear() 'Complete Reset
            For Each eItem As clsValidateInfo In vWarningMessages
                WarningMessages.Add(eItem)
            Next
            ' Count <= 0 means zero errors; for example, one collected error gives 1 <= 0, which
            ' is False.
            Return (vErrorMessages.Count <= 0)
        Catch ex As Exception
            MessageBox.Show("Validate CalCu  " & ex.Message)
        End Try
        ' Reached only after the catch block, so a thrown exception always yields False.
        Return False
    End Function
    ''' <summary>
    ''' Builds text from Error entries only, each followed by a newline. For example, the errors "A"
    ''' and "B" give "A" + newline + "B" + newline. With no errors it returns an empty string.
    ''' </summary>
    Public ReadOnly Property ErrorMessageString() As String
        Get
            Dim sErr As String = String.Empty
            For Each eItem As clsValidateInfo In Me.ErrorMessages
                If eItem.ResultType = ValidationResultType.Error Then
                    sErr &= String.Format("{0}{1}", eItem.Message, Environment.NewLine)
                End If
            Next
            Return sErr
        End Get
    End Property

    Private m_ReturnPeriod As enmST_Return_Period
    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(value As enmST_Return_Period)
            If (m_ReturnPeriod <> value) Then
                m_ReturnPeriod = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnPeriod"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Starts as Select, but the constructor moves it to Monthly, so a new instance never shows
    ''' Select.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(value As enReturnUnitPeriod)
            If m_ReturnUnitPeriod <> value Then
                m_ReturnUnitPeriod = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnUnitPeriod"))
            End If
        End Set
    End Property

    Private m_ServiceName As String
    Public Property ServiceName() As String
        Get
            Return m_ServiceName
        End Get
        Set(ByVal value As String)
            If m_ServiceName <> value Then
                m_ServiceName = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ServiceName"))
            End If
        End Set
    End Property

    Private m_ServiceCode As String
    Public Property ServiceCode() As String
        Get
            Return m_ServiceCode
        End Get
        Set(ByVal value As String)
            If m_ServiceCode <> value Then
                m_ServiceCode = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ServiceCode"))
            End If
        End Set
    End Property

    Private m_AbateNotificationList As BindingList(Of clsCalculatorNotiSlNoRow)
    Public Property AbateNotificationList() As BindingList(Of clsCalculatorNotiSlNoRow)
        Get
            Return m_AbateNotificationList
        End Get
        Set(ByVal value As BindingList(Of clsCalculatorNotiSlNoRow))
            ' Unlike the other setters, this one raises PropertyChanged on every assignment, even
            ' when the same list is assigned again.
            m_AbateNotificationList = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbateNotificationList"))
        End Set
    End Property

    Private m_ExcemptionNotificationList As BindingList(Of clsCalculatorNotiSlNoRow)
    Public Property ExcemptionNotificationList() As BindingList(Of clsCalculatorNotiSlNoRow)
        Get
            Return m_ExcemptionNotificationList
        End Get
        Set(ByVal value As BindingList(Of clsCalculatorNotiSlNoRow))
            m_ExcemptionNotificationList = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcemptionNotificationList"))
        End Set
    End Property

    ''' <summary>
    ''' Order matters here: the message lists must exist before Validate runs, because Validate
    ''' calls Clear on them. Any exception is reported only while a debugger is attached.
    ''' </summary>
    Public Sub New()
        Try
            Me.AbateNotificationList = New BindingList(Of clsCalculatorNotiSlNoRow)
            Me.ExcemptionNotificationList = New BindingList(Of clsCalculatorNotiSlNoRow)
            ' No handler can be attached yet during construction, so the event raised by this
            ' setter reaches no listener.
            Me.ReturnUnitPeriod = enReturnUnitPeriod.Monthly

            Me.ErrorMessages = New BindingList(Of clsValidateInfo)
            Me.WarningMessages = New BindingList(Of clsValidateInfo)
            Me.Validate()
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src: AbtExcCalaculator New()" & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        End Try
    End Sub

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class

''' <summary>
''' One row of a notification list, holding a notification, a serial number, a percent and an
''' amount. It validates itself and keeps its own message lists.
''' </summary>
<Serializable()>
Public Class clsCalculatorNotiSlNoRow
    Implements INotifyPropertyChanged

    Private m_Notification As String
    Public Property Notification() As String
        Get
            Return m_Notification
        End Get
        Set(ByVal value As String)
            If m_Notification <> value Then
                m_Notification = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Notification"))
            End If
        End Set
    End Property

    Private m_SerialNo As String
    Public Property SerialNo() As String
        Get
            Return m_SerialNo
        End Get
        Set(ByVal value As String)
            If m_SerialNo <> value Then
                m_SerialNo = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SerialNo"))
            End If
        End Set
    End Property

    Private m_Percent As Decimal
    Public Property Percent() As Decimal
        Get
            Return m_Percent
        End Get
        Set(ByVal value As Decimal)
            If m_Percent <> value Then
                m_Percent = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Percent"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Amount is a Double while Percent is a Decimal. The &lt;&gt; test is an exact comparison, so
    ''' even a tiny floating-point difference raises PropertyChanged.
    ''' </summary>
    Private m_Amount As Double
    Public Property Amount() As Double
        Get
            Return m_Amount
        End Get
        Set(ByVal value As Double)
            If m_Amount <> value Then
                m_Amount = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Amount"))
            End If
        End Set
    End Property

    Private m_ErrorMessages As BindingList(Of clsValidateInfo)
    Public Property ErrorMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property

    Private m_WarningMessages As BindingList(Of clsValidateInfo)
    Public Property WarningMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    ''' <summary>
    ''' Flags a missing Notification and a missing SerialNo as errors. Percent and Amount are not
    ''' checked. Returns True only when both text fields are non-empty.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            Dim vErrorMessages As New List(Of clsValidateInfo)
            Dim vWarningMessages As New List(Of clsValidateInfo)

            'NOTIFICATION
            If String.IsNullOrEmpty(Me.Notification) Then
                ' IsNullOrEmpty covers both Nothing and "", but a value made only of spaces passes
                ' this check.
                vErrorMessages.Add(New clsValidateInfo(Me, "Notification", String.Format("Notification cannot be empty. Please enter Notification."), ValidationResultType.Error))
            End If

            'SERIALNUMBER
            If String.IsNullOrEmpty(Me.SerialNo) Then
                ' Both checks run independently, so a row with neither value set receives two
                ' separate error entries.
                vErrorMessages.Add(New clsValidateInfo(Me, "Serial No", String.Format("Serial No cannot be empty. Please enter Serial No."), ValidationResultType.Error))
            End If

            'Copy validation info to data-binded arraylist
            '1) Reset Error matrix

            Me.ErrorMessages.Clear() 'Complete Reset
            ' The bound list is cleared and refilled rather than replaced, so a grid showing this
            ' row's messages keeps its binding.
            For Each eItem As clsValidateInfo In vErrorMessages
                Me.ErrorMessages.Add(eItem)
            Next
            Me.WarningMessages.Clear() 'Complete Reset
            For Each eItem As clsValidateInfo In vWarningMessages
                Me.WarningMessages.Add(eItem)
            Next

            ' For example, a row built with New() has both fields empty, collects two errors and
            ' returns False.
            Return (vErrorMessages.Count <= 0)
        Catch ex As Exception
            MessageBox.Show("Validate CalculatorNotiSlNo " & ex.Message)
        End Try
        ' Reached only when an exception was caught, so a failure counts as invalid.
        Return False
    End Function
    ''' <summary>
    ''' Delegates with empty strings, so a default row starts with two error messages already
    ''' present.
    ''' </summary>
    Public Sub New()
        Me.New("", "")
    End Sub
    Public Sub New(pNotification As String, pSerialNo As String)
        ' The message lists are created before anything else because the Validate call at the end
        ' of this constructor clears them.
        Me.ErrorMessages = New BindingList(Of clsValidateInfo)
        Me.WarningMessages = New BindingList(Of clsValidateInfo)
        ' The backing fields start as Nothing, and VB treats Nothing as equal to "", so passing ""
        ' raises no event here.
        Me.Notification = pNotification
        Me.SerialNo = pSerialNo
        ' Percent and Amount already default to 0, so these assignments change nothing and raise
        ' no event.
        Me.Percent = 0
        Me.Amount = 0
        ' Runs validation at once, so a new row's ErrorMessages reflects its starting values
        ' before any edit.
        Me.Validate()
    End Sub
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
End Class
