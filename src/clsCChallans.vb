' Represents one challan entry, with a number and an amount, that revalidates itself whenever
' either value changes and keeps the ErrorMessages and WarningMessages binding lists current for a
' bound view. A setter that sees a new value raises PropertyChanged, runs Recalculate, which calls
' Validate under a busy flag that blocks re-entry, and then sets Changed. Validate builds fresh
' lists and copies them into the existing BindingList instances, so bound views get Clear and Add
' notifications rather than a replaced list. The constructor creates both lists before anything
' can validate, because Validate clears them without a null check.
Imports System.ComponentModel

<Serializable()> _
Public Class clsCChallans
    Implements INotifyPropertyChanged

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Set to True after every effective ChallanNo or ChallanAmount change. Nothing in this class
    ''' resets it.
    ''' </summary>
    Private m_Changed As Boolean
    Public Overloads Property Changed() As Boolean
        Get
            Return m_Changed
        End Get
        Set(ByVal value As Boolean)
            m_Changed = value
        End Set
    End Property

    ''' <summary>
    ''' If a validation is already running, this returns at once. The Finally block clears the busy
    ''' flag even when Validate throws, so later edits still trigger validation.
    ''' </summary>
    Public Overloads Sub Recalculate()
        If IsBusyInCalculating Then
            Exit Sub
        End If
        Try
            IsBusyInCalculating = True
            Validate()
        Catch ex As Exception
            MessageBox.Show("Recalculate CChallans " & ex.Message)
        Finally
            IsBusyInCalculating = False
        End Try
    End Sub

    ''' <summary>
    ''' The flag is True only while Recalculate runs. The setters check it too, so a property write
    ''' made during validation does not start a nested Recalculate.
    ''' </summary>
    Private IsBusyInCalculating As Boolean = False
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
    ''' Checks the number and the amount separately, so one call can report up to two errors.
    ''' Nothing is added to warningMsgList, so WarningMessages always ends empty. Returns True only
    ''' when no error was found.
    ''' </summary>
    Friend Function Validate() As Boolean
        Try
            Dim errorMsgList As New List(Of clsValidateInfo)
            Dim warningMsgList As New List(Of clsValidateInfo)
            ' A null, empty or whitespace-only number gets the same message. The extra hint about
            ' deleting the row is added only when the amount is also 0.
            If String.IsNullOrEmpty(ChallanNo) Then
                Dim extraMessage As String = ""
                If ChallanAmount = 0 Then
                    extraMessage = Environment.NewLine & "If this row is not needed, please delete this row by selecting this row and then press delete key."
                End If
                errorMsgList.Add(New clsValidateInfo(Me, "C4 Challan Number", String.Format("Challan number cannot be empty. Please enter 20 digit Challan Number.{0}", extraMessage), ValidationResultType.Error))
            ElseIf ChallanNo.Trim.Length = 0 Then
                Dim extraMessage As String = ""
                If ChallanAmount = 0 Then
                    extraMessage = Environment.NewLine & "If this row is not needed, please delete this row by selecting this row and then press delete key."
                End If
                errorMsgList.Add(New clsValidateInfo(Me, "C4 Challan Number", String.Format("Challan number cannot be empty. Please enter 20 digit Challan Number.{0}", extraMessage), ValidationResultType.Error))
            ElseIf Not ChallanNo.Trim.Length = 20 Then
                errorMsgList.Add(New clsValidateInfo(Me, "C4 Challan Number", String.Format("Invalid challan number [{0}]. Please enter 20 digit Challan Number.", ChallanNo.Trim), ValidationResultType.Error))
            ElseIf Not clsEntryValidator.RegularExpMatched(ChallanNo, "((\d){7}(0[1-9]|[1-2][0-9]|3[01])(0[1-9]|1[012])((19|20)\d\d)(\d){5})", System.Text.RegularExpressions.RegexOptions.Compiled, "", "") Then
                errorMsgList.Add(New clsValidateInfo(Me, "C4 Challan Number", String.Format("Incorrect challan number format. 20 digit Challan Number format must be – 7 Digit BSR code followed by the date of submission of the challan in the form DDMMYYYY followed by a 5 Digit running serial number, e.g. 12345670101200612345.", Environment.NewLine), ValidationResultType.Error))
            End If

            ' Negative amounts are rejected as well as zero.
            If ChallanAmount <= 0 Then
                errorMsgList.Add(New clsValidateInfo(Me, "C4 Challan Amount", String.Format("Please enter non zero challan amount.", Environment.NewLine), ValidationResultType.Error))
            End If

            ' The lists are updated in place through Clear and Add, so any view bound to the same
            ' instance sees the change.
            ErrorMessages.Clear()
            For Each msg In errorMsgList
                ErrorMessages.Add(msg)
            Next

            WarningMessages.Clear()
            For Each msg In warningMsgList
                WarningMessages.Add(msg)
            Next

            Return errorMsgList.Count <= 0
        Catch ex As Exception
            MessageBox.Show("Validate cChal  " & ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Joins the Message of each Error-type item, each followed by a newline. Returns an empty
    ''' string when there are no errors.
    ''' </summary>
    Public ReadOnly Property ErrorMessageString() As String
        Get
            Dim sMsg As String = String.Empty
            Dim enu As IEnumerator(Of clsValidateInfo) = Nothing
            Try
                enu = ErrorMessages.GetEnumerator
                While enu.MoveNext
                    Dim itm As clsValidateInfo = enu.Current
                    If itm.ResultType = ValidationResultType.Error Then
                        sMsg &= String.Format("{0}{1}", itm.Message, Environment.NewLine)
                    End If
                End While
            Finally
                If enu IsNot Nothing Then
                    enu.Dispose()
                End If
            End Try
            Return sMsg
        End Get
    End Property

    Private m_ChallanNo As String = ""
    Public Property ChallanNo() As String
        Get
            Return m_ChallanNo
        End Get
        Set(ByVal value As String)
            ' VB's <> treats Nothing and "" as equal, so setting Nothing while "" is stored
            ' changes nothing and raises no event.
            If m_ChallanNo <> value Then
                m_ChallanNo = value
                ' The event is raised before revalidation, so a handler that reads ErrorMessages
                ' during PropertyChanged still sees the old messages.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ChallanNo"))

                If Not IsBusyInCalculating Then Recalculate()

                Changed = True
            End If
        End Set
    End Property

    Private m_ChallanAmount As Double
    Public Property ChallanAmount() As Double
        Get
            Return m_ChallanAmount
        End Get
        Set(ByVal value As Double)
            ' Same sequence as ChallanNo: store the value, notify, revalidate, then mark Changed.
            If m_ChallanAmount <> value Then
                m_ChallanAmount = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ChallanAmount"))

                If Not IsBusyInCalculating Then Recalculate()

                Changed = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' Both assignments match the field defaults, so their setters do nothing. The explicit
    ''' Validate call is what fills in the initial empty-number and zero-amount errors.
    ''' </summary>
    Public Sub New()
        ErrorMessages = New BindingList(Of clsValidateInfo) : WarningMessages = New BindingList(Of clsValidateInfo)
        ChallanNo = "" : ChallanAmount = 0
        Validate()
    End Sub
End Class
