' Holds a provisional assessment order number and date for data binding, and checks them. Validate
' refills the bound ErrorMessages and WarningMessages lists in place, and ErrorMessageString joins
' the stored error texts. Both lists must therefore exist before Validate runs, and each
' constructor creates them. The two-argument constructor validates at once, while the
' parameterless one leaves validation to the caller.
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic
Imports System.ComponentModel


<Serializable()> Public Class clsProvisionalAssessmentRow : Implements INotifyPropertyChanged
    Private m_OrderNo As String
    Private m_OrderDate As Date
    ''' <summary>
    ''' These bound lists keep the same instances across Validate calls; only their contents are
    ''' replaced.
    ''' </summary>
    Private m_ErrorMessages As BindingList(Of clsValidateInfo)
    Private m_WarningMessages As BindingList(Of clsValidateInfo)

    Public Property OrderNo() As String
        Get
            Return m_OrderNo
        End Get
        Set(ByVal value As String)
            ' A value longer than 40 characters after trimming is stored trimmed and cut to its
            ' first 40 characters. A shorter value is stored as given, spaces included.
            If Not String.IsNullOrEmpty(value) Then
                If value.Trim.Length > 40 Then value = value.Trim.Substring(0, 40)
            End If
            ' VB string comparison treats Nothing and an empty string as equal, so switching
            ' between them raises no PropertyChanged.
            If Not m_OrderNo = value Then
                m_OrderNo = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("OrderNo"))
            End If
        End Set
    End Property

    Public Property OrderDate() As Date
        Get
            Return m_OrderDate
        End Get
        Set(ByVal value As Date)
            m_OrderDate = value
        End Set
    End Property


    Public Property ErrorMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property

    Public Property WarningMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    Friend Function Validate() As Boolean
        Try
            Dim oListError As List(Of clsValidateInfo) = New List(Of clsValidateInfo)
            Dim oListWarning As List(Of clsValidateInfo) = New List(Of clsValidateInfo)

            ' Nothing and an empty order number both count as missing, but a value of only spaces
            ' passes.
            If String.IsNullOrEmpty(Me.OrderNo) Then oListError.Add(New clsValidateInfo(Me, "A 13.1 PA Order No", String.Format("Provisional Assessment order number cannot be empty."), ValidationResultType.Error))

            ' 1 January 1900 is treated as the unset date and is reported in place of the
            ' future-date check.
            If Me.OrderDate = New Date(1900, 1, 1) Then
                oListError.Add(New clsValidateInfo(Me, "A 13.1 PA Order Date", String.Format("Please enter a valid Provisional Assessment order date.", Environment.NewLine), ValidationResultType.Error))
            Else
                ' The date is compared with the current local time, including the time of day.
                If Me.OrderDate > Now() Then oListError.Add(New clsValidateInfo(Me, "A 13.1 PA Order Date", String.Format("Provisional Assessment order date ({1}) can not be a future date.", Environment.NewLine, m_OrderDate.ToString("dd/MM/yyyy")), ValidationResultType.Error))
            End If

            ' The lists are cleared and refilled rather than replaced, so controls bound to these
            ' instances see the change.
            ErrorMessages.Clear()
            For Each oValidateInfo As clsValidateInfo In oListError
                ErrorMessages.Add(oValidateInfo)
            Next

            ' Nothing adds warnings here, so WarningMessages always ends up empty after a run that
            ' completes.
            WarningMessages.Clear()
            For Each oValidateInfo As clsValidateInfo In oListWarning
                WarningMessages.Add(oValidateInfo)
            Next

            ' The row is valid exactly when no errors were found; warnings never affect the
            ' result.
            Return oListError.Count <= 0
        Catch ex As Exception
            ' Any exception is shown to the user and reported as invalid, leaving the message
            ' lists as they were when it was thrown.
            MessageBox.Show("Validate PA Order  " & ex.Message)
            Return False
        End Try
    End Function

    Public ReadOnly Property ErrorMessageString() As String
        Get
            Dim sMsg As String = String.Empty
            Dim oIterator As IEnumerator(Of clsValidateInfo) = Nothing
            Try
                oIterator = ErrorMessages.GetEnumerator
                While oIterator.MoveNext
                    Dim oValidateInfo As clsValidateInfo = oIterator.Current
                    ' Only Error-type entries are joined, each followed by a newline, so an empty
                    ' list gives an empty string.
                    If oValidateInfo.ResultType = ValidationResultType.Error Then sMsg = sMsg & String.Format("{0}{1}", oValidateInfo.Message, Environment.NewLine)
                End While
            Finally
                ' Disposing in Finally releases the enumerator even if reading an entry throws.
                If Not oIterator Is Nothing Then oIterator.Dispose()
            End Try
            Return sMsg
        End Get
    End Property

    Public Sub New(ByVal pNotification As String, ByVal pSerialNo As Date)
        ' The lists are created before OrderNo is set and Validate runs, because Validate clears
        ' and fills them.
        ErrorMessages = New BindingList(Of clsValidateInfo)
        WarningMessages = New BindingList(Of clsValidateInfo)
        OrderNo = pNotification
        OrderDate = pSerialNo
        ' Messages reflect the constructor values at once.
        Validate()
    End Sub

    ''' <summary>For loading a saved return (XmlSerializer needs a parameterless New and public setters).</summary>
    Public Sub New()
        ' No validation runs here; after loading, the message lists stay empty until Validate is
        ' called.
        ErrorMessages = New BindingList(Of clsValidateInfo)
        WarningMessages = New BindingList(Of clsValidateInfo)
    End Sub

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
End Class
