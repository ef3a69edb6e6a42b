''' <summary>
''' Holds five column identifiers, for pay entry, period, document number, document date and amount,
''' and notifies listeners through PropertyChanged when any of them is set to a differing value. The
''' constructors feed the setters in that order, the parameterless one with empty strings, and no
''' other logic runs.
''' </summary>
<Serializable()> _
Public Class clsHDocumentColumns
    Implements System.ComponentModel.INotifyPropertyChanged
    Private m_PayEntryColumn As String
    Public Property PayEntryColumn() As String
        Get
            Return m_PayEntryColumn
        End Get
        Set(ByVal value As String)

            ' The comparison uses VB string rules, so Nothing and "" are treated as the same value
            ' and an unchanged assignment raises nothing.
            If m_PayEntryColumn <> value Then
                m_PayEntryColumn = value
                ' Listeners match on this literal, so it must be kept identical to the property
                ' name.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("PayEntryColumn"))
            End If
        End Set
    End Property
    Private m_Period As String
    Public Property Period() As String
        Get
            Return m_Period
        End Get
        Set(ByVal value As String)

            If m_Period <> value Then
                m_Period = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Period"))
            End If
        End Set
    End Property
    Private m_DocNoColumn As String
    Public Property DocNoColumn() As String
        Get
            Return m_DocNoColumn
        End Get
        Set(ByVal value As String)

            If m_DocNoColumn <> value Then
                m_DocNoColumn = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("DocNoColumn"))
            End If
        End Set
    End Property
    Private m_DocDateColumn As String
    Public Property DocDateColumn() As String
        Get
            Return m_DocDateColumn
        End Get
        Set(ByVal value As String)

            If m_DocDateColumn <> value Then
                m_DocDateColumn = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("DocDateColumn"))
            End If
        End Set
    End Property
    Private m_AmountColumn As String
    Public Property AmountColumn() As String
        Get
            Return m_AmountColumn
        End Get
        Set(ByVal value As String)

            If m_AmountColumn <> value Then
                m_AmountColumn = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AmountColumn"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Assigns via the properties, so each value is checked against the current field; events
    ''' raised here reach no one because nobody can subscribe before construction ends.
    ''' </summary>
    Sub New(ByVal _PayEntryColumn As String, ByVal _Period As String, ByVal _DocNoColumn As String, ByVal _DocDateColumn As String, ByVal _AmountColumn As String)

        PayEntryColumn = _PayEntryColumn
        Period = _Period
        DocNoColumn = _DocNoColumn
        DocDateColumn = _DocDateColumn
        AmountColumn = _AmountColumn

    End Sub

    Sub New()
        ' Every field starts as Nothing, which equals "" under the setters' comparison, so these
        ' empty strings are never stored and each getter returns Nothing.
        Me.New("", "", "", "", "")
    End Sub

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
End Class
