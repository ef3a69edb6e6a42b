''' <summary>
''' Holds the period, challan and total column identifiers as strings and raises PropertyChanged
''' whenever a setter receives a value that differs from the current one. The three-argument
''' constructor assigns through the setters, and the parameterless one passes empty strings.
''' </summary>
<Serializable()> _
Public Class clsHChallanColumns
    Implements System.ComponentModel.INotifyPropertyChanged
    Private m_Period As String
    Public Property Period() As String
        Get
            Return m_Period
        End Get
        Set(ByVal value As String)

            ' Nothing and "" count as equal here, so switching between them changes nothing and
            ' raises no event.
            If m_Period <> value Then
                m_Period = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Period"))
            End If
        End Set
    End Property
    Private m_ChallanColumn As String
    Public Property ChallanColumn() As String
        Get
            Return m_ChallanColumn
        End Get
        Set(ByVal value As String)

            If m_ChallanColumn <> value Then
                m_ChallanColumn = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ChallanColumn"))
            End If
        End Set
    End Property
    Private m_ColumnTotal As String
    Public Property ColumnTotal() As String
        Get
            Return m_ColumnTotal
        End Get
        Set(ByVal value As String)

            If m_ColumnTotal <> value Then
                m_ColumnTotal = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnTotal"))
            End If
        End Set
    End Property

    Sub New(ByVal _Period As String, ByVal _ChallanColumn As String, ByVal _ColumnTotal As String)

        Period = _Period
        ChallanColumn = _ChallanColumn
        ColumnTotal = _ColumnTotal

    End Sub

    Sub New()
        ' The empty strings compare equal to the fields' initial Nothing, so nothing is stored and
        ' the getters still return Nothing afterwards.
        Me.New("", "", "")
    End Sub

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
End Class
