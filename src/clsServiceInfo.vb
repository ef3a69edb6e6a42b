Imports System.ComponentModel

''' <summary>
''' Holds one service with its service code and six account-code strings: tax payable, education
''' cess, SHE cess, interest, penalty and deductions. It can be serialized. Each setter stores a
''' value and raises PropertyChanged under its own name only when the value differs from the stored
''' one.
''' </summary>
<Serializable()> Public Class clsServiceInfo
    Implements INotifyPropertyChanged

#Region " #CLASS VARIABLES FOR ServiceInfo "
    ''' <summary>
    ''' Each field starts as Nothing, and the parameterless constructor leaves them all that way. A
    ''' row built without arguments therefore gets its values only through the property setters.
    ''' </summary>
    Dim m_ServiceID As String
    Dim m_Service As String
    Dim m_ServiceCode As String
    Dim m_AccCodeModified As String
    Dim m_ServiceModified As String
    Dim m_AcCodeSTPayable As String
    Dim m_AcCodeEduCess As String
    Dim m_AcCodeSHECess As String
    Dim m_AcCodeInterest As String
    Dim m_AcCodePenalty As String
    Dim m_AcCodeDeductions As String
#End Region

    Public Property ServiceID() As String
        Get
            Return m_ServiceID
        End Get
        Set(ByVal value As String)
            ' VB compares strings with Nothing equal to "". Setting "" on a Nothing field, or
            ' Nothing on an empty one, changes nothing and raises no event, and every setter here
            ' behaves this way.
            If m_ServiceID <> value Then
                m_ServiceID = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ServiceID"))
            End If
        End Set
    End Property
    Public Property Service() As String
        Get
            Return m_Service
        End Get
        Set(ByVal value As String)
            If m_Service <> value Then
                m_Service = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Service"))
            End If
        End Set
    End Property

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
    Public Property AccCodeModified() As String
        Get
            Return m_AccCodeModified
        End Get
        Set(ByVal value As String)
            If m_AccCodeModified <> value Then
                m_AccCodeModified = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AccCodeModified"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' The two Modified strings are set only by callers. No setter in this class updates them when
    ''' another property changes.
    ''' </summary>
    Public Property ServiceModified() As String
        Get
            Return m_ServiceModified
        End Get
        Set(ByVal value As String)
            If m_ServiceModified <> value Then
                m_ServiceModified = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ServiceModified"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' The six AcCode properties follow one pattern and are independent of each other. Nothing here
    ''' checks that they differ from one another or from ServiceCode.
    ''' </summary>
    Public Property AcCodeSTPayable() As String
        Get
            Return m_AcCodeSTPayable
        End Get
        Set(ByVal value As String)
            If m_AcCodeSTPayable <> value Then
                m_AcCodeSTPayable = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AcCodeSTPayable"))
            End If
        End Set
    End Property
  
    Public Property AcCodeEduCess() As String
        Get
            Return m_AcCodeEduCess
        End Get
        Set(ByVal value As String)
            If m_AcCodeEduCess <> value Then
                m_AcCodeEduCess = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AcCodeEduCess"))
            End If
        End Set
    End Property

    Public Property AcCodeSHECess() As String
        Get
            Return m_AcCodeSHECess
        End Get
        Set(ByVal value As String)
            If m_AcCodeSHECess <> value Then
                m_AcCodeSHECess = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AcCodeSHECess"))
            End If
        End Set
    End Property

    Public Property AcCodeInterest() As String
        Get
            Return m_AcCodeInterest
        End Get
        Set(ByVal value As String)
            If m_AcCodeInterest <> value Then
                m_AcCodeInterest = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AcCodeInterest"))
            End If
        End Set
    End Property
    Public Property AcCodePenalty() As String
        Get
            Return m_AcCodePenalty
        End Get
        Set(ByVal value As String)
            If m_AcCodePenalty <> value Then
                m_AcCodePenalty = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AcCodePenalty"))
            End If
        End Set
    End Property
    Public Property AcCodeDeductions() As String
        Get
            Return m_AcCodeDeductions
        End Get
        Set(ByVal value As String)
            If m_AcCodeDeductions <> value Then
                m_AcCodeDeductions = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AcCodeDeductions"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Arguments are positional, and their order is not the field order. The six account codes come
    ''' right after ServiceCode, and AccCodeModified and ServiceModified come last. Swapping two
    ''' string arguments still compiles but stores values in the wrong fields.
    ''' </summary>
    Sub New(ByVal _ServiceID As String, ByVal _Service As String, ByVal _ServiceCode As String, _
            ByVal _AcCodeSTPayable As String, ByVal _AcCodeEduCess As String, ByVal _AcCodeSHECess As String, _
            ByVal _AcCodeInterest As String, ByVal _AcCodePenalty As String, ByVal _AcCodeDeductions As String, _
            ByVal _AccCodeModified As String, ByVal _ServiceModified As String)
        ' Assigning through the properties rather than the fields means a Nothing or "" argument
        ' leaves its field Nothing. The events raised here have no outside handler to receive them
        ' yet.
        ServiceID = _ServiceID : Service = _Service : ServiceCode = _ServiceCode
        AcCodeSTPayable = _AcCodeSTPayable : AcCodeEduCess = _AcCodeEduCess : AcCodeSHECess = _AcCodeSHECess _
            : AcCodeInterest = _AcCodeInterest : AcCodePenalty = _AcCodePenalty : AcCodeDeductions = _AcCodeDeductions
        AccCodeModified = _AccCodeModified : ServiceModified = _ServiceModified
    End Sub

    ''' <summary>Empty row, as XmlSerializer needs it when a saved return is read back.</summary>
    Sub New()
    End Sub

    ' Declare the PropertyChanged event.
    Public Event PropertyChanged As PropertyChangedEventHandler _
            Implements INotifyPropertyChanged.PropertyChanged
End Class
