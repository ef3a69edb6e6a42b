''' <summary>
''' Holds ten column identifiers as strings, three for rates, six numbered first to sixth and one
''' for the total, and announces each change through INotifyPropertyChanged so listeners can react.
''' Every setter follows one pattern: it compares the new value with the old one, stores it, then
''' raises PropertyChanged naming the property. Both constructors go through those setters, and the
''' parameterless one supplies empty strings for all ten. The type is serializable, but its event is
''' excluded so that subscribers are not written out with the column data.
''' </summary>
<Serializable()> _
Public Class clsAdvSpcColumns
    Implements System.ComponentModel.INotifyPropertyChanged
    Private m_TaxRateColumn As String
    Public Property TaxRateColumn() As String
        Get
            Return m_TaxRateColumn
        End Get
        Set(ByVal value As String)

            ' VB string inequality treats Nothing and an empty string as equal and follows the
            ' file's Option Compare setting. So assigning Nothing over "" is ignored, and under
            ' Option Compare Text so is a change only in letter case; no event fires in either
            ' case.
            If m_TaxRateColumn <> value Then
                m_TaxRateColumn = value
                ' The literal must match the property name exactly, since listeners look
                ' properties up by this string; renaming the property without updating it leaves
                ' listeners unaware of changes.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("TaxRateColumn"))
            End If
        End Set
    End Property
    Private m_EduCessRateColumn As String
    Public Property EduCessRateColumn() As String
        Get
            Return m_EduCessRateColumn
        End Get
        Set(ByVal value As String)

            If m_EduCessRateColumn <> value Then
                m_EduCessRateColumn = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("EduCessRateColumn"))
            End If
        End Set
    End Property
    Private m_SHECRateColumn As String
    Public Property SHECRateColumn() As String
        Get
            Return m_SHECRateColumn
        End Get
        Set(ByVal value As String)

            If m_SHECRateColumn <> value Then
                m_SHECRateColumn = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("SHECRateColumn"))
            End If
        End Set
    End Property
    Private m_ColumnFirst As String
    Public Property ColumnFirst() As String
        Get
            Return m_ColumnFirst
        End Get
        Set(ByVal value As String)

            If m_ColumnFirst <> value Then
                m_ColumnFirst = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnFirst"))
            End If
        End Set
    End Property
    Private m_ColumnSecond As String
    Public Property ColumnSecond() As String
        Get
            Return m_ColumnSecond
        End Get
        Set(ByVal value As String)

            If m_ColumnSecond <> value Then
                m_ColumnSecond = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnSecond"))
            End If
        End Set
    End Property
    Private m_ColumnThird As String
    Public Property ColumnThird() As String
        Get
            Return m_ColumnThird
        End Get
        Set(ByVal value As String)

            If m_ColumnThird <> value Then
                m_ColumnThird = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnThird"))
            End If
        End Set
    End Property
    Private m_ColumnFourth As String
    Public Property ColumnFourth() As String
        Get
            Return m_ColumnFourth
        End Get
        Set(ByVal value As String)

            If m_ColumnFourth <> value Then
                m_ColumnFourth = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnFourth"))
            End If
        End Set
    End Property
    Private m_ColumnFifth As String
    Public Property ColumnFifth() As String
        Get
            Return m_ColumnFifth
        End Get
        Set(ByVal value As String)

            If m_ColumnFifth <> value Then
                m_ColumnFifth = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnFifth"))
            End If
        End Set
    End Property
    Private m_ColumnSixth As String
    Public Property ColumnSixth() As String
        Get
            Return m_ColumnSixth
        End Get
        Set(ByVal value As String)

            If m_ColumnSixth <> value Then
                m_ColumnSixth = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnSixth"))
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
    ''' <summary>
    ''' Assigns through the public properties rather than the fields, so each differing value raises
    ''' PropertyChanged, though no handler can be attached yet while the constructor runs.
    ''' </summary>
    Sub New(ByVal _TaxRateColumn As String, ByVal _EduCessRateColumn As String, ByVal _SHECRateColumn As String, _
    ByVal _ColumnFirst As String, ByVal _ColumnSecond As String, ByVal _ColumnThird As String, _
    ByVal _ColumnFourth As String, ByVal _ColumnFifth As String, ByVal _ColumnSixth As String, ByVal _ColumnTotal As String)

        TaxRateColumn = _TaxRateColumn
        EduCessRateColumn = _EduCessRateColumn
        SHECRateColumn = _SHECRateColumn
        ColumnFirst = _ColumnFirst
        ColumnSecond = _ColumnSecond
        ColumnThird = _ColumnThird
        ColumnFourth = _ColumnFourth
        ColumnFifth = _ColumnFifth
        ColumnSixth = _ColumnSixth
        ColumnTotal = _ColumnTotal

    End Sub

    Sub New()
        ' Passes empty strings, yet each field starts as Nothing and the setter counts Nothing
        ' equal to "", so none is stored: after New() every getter returns Nothing, not "".
        Me.New("", "", "", "", "", "", "", "", "", "")
    End Sub

    ''' <summary>
    ''' In VB this attribute applies to the event's hidden delegate field, so subscribers are not
    ''' serialized with the object and a deserialized copy starts with no handlers, which must be
    ''' reattached.
    ''' </summary>
    <NonSerialized()> _
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
End Class
