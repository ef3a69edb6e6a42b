Imports System.ComponentModel

''' <summary>
''' Holds one assessee's identity, registration number, two address lines, contact fields and three
''' jurisdiction fields as plain strings, and can be serialized as a whole. Each settable property
''' raises PropertyChanged under its own name only when the new value differs from the stored one. A
''' bound view therefore refreshes just that field, and assigning the same value again stays silent.
''' </summary>
<Serializable()> Public Class clsAssesseeInfo
    Implements INotifyPropertyChanged

#Region " #CLASS VARIABLES FOR AssesseeInfo "
    ''' <summary>
    ''' Every field starts as Nothing and is filled only through its property setter, so the change
    ''' check in each setter decides whether a value is stored at all.
    ''' </summary>
    Dim m_AssesseeID As String
    Dim m_AssesseeName As String
    Dim m_STCNumber As String
    Dim m_AssesseeModified As String
    Dim m_AddressLine1 As String
    Dim m_AddressLine2 As String
    Dim m_Phone As String
    Dim m_PIN As String
    Dim m_Comment As String
    Dim m_Commissionerate As String
    Dim m_Division As String
    Dim m_Range As String
    Dim m_AddressModified As String

#End Region

    Public Property AssesseeID() As String
        Get
            Return m_AssesseeID
        End Get
        Set(ByVal value As String)
            ' VB string comparison treats Nothing and "" as equal. Assigning "" while the field is
            ' Nothing, or the reverse, is therefore not a change: the field keeps its old value
            ' and no event is raised. Every setter of this class follows the same rule.
            If m_AssesseeID <> value Then
                m_AssesseeID = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AssesseeID"))
            End If
        End Set
    End Property
    Public Property AssesseeName() As String
        Get
            Return m_AssesseeName
        End Get
        Set(ByVal value As String)
            If m_AssesseeName <> value Then
                m_AssesseeName = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AssesseeName"))
            End If
        End Set
    End Property
    Public Property STCNumber() As String
        Get
            Return m_STCNumber
        End Get
        Set(ByVal value As String)
            If m_STCNumber <> value Then
                m_STCNumber = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("STCNumber"))
            End If
        End Set
    End Property
    Public Property AssesseeModified() As String
        Get
            Return m_AssesseeModified
        End Get
        Set(ByVal value As String)
            If m_AssesseeModified <> value Then
                m_AssesseeModified = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AssesseeModified"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Builds one display string from the two address lines and is recomputed on each read. Setters
    ''' raise events only under AddressLine1 or AddressLine2, so a listener showing Address must
    ''' reread it when either of those names arrives.
    ''' </summary>
    Public ReadOnly Property Address() As String
        Get
            ' This starting value is replaced in both branches below, so it is never returned as
            ' it stands.
            Dim strReturn As String = " "
            If m_AddressLine1 Is Nothing OrElse IsDBNull(m_AddressLine1) OrElse _
            String.IsNullOrEmpty(m_AddressLine1) Then
                ' An absent first line contributes nothing, so the result holds only the second
                ' line, or is "" when both lines are absent.
                strReturn = ""
            Else
                ' PadLeft right-aligns the upper-cased line in a 24-character field; "main road"
                ' (9 characters) becomes 15 spaces followed by "MAIN ROAD". A line longer than 24
                ' characters is kept whole, so 24 is a minimum width, not a fixed one.
                strReturn = m_AddressLine1.ToUpper.PadLeft(24, " ")
            End If
            If m_AddressLine2 Is Nothing OrElse IsDBNull(m_AddressLine2) OrElse _
            String.IsNullOrEmpty(m_AddressLine2) Then
                strReturn = strReturn
            Else
                ' The second line is appended with no separator, so two short lines give 48
                ' characters, each right-aligned in its own 24-character half.
                strReturn = strReturn & m_AddressLine2.ToUpper.PadLeft(24, " ")
            End If
            Return strReturn
        End Get
    End Property
    Public Property AddressLine1() As String
        Get
            Return m_AddressLine1
        End Get
        Set(ByVal value As String)
            If m_AddressLine1 <> value Then
                m_AddressLine1 = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AddressLine1"))
            End If
        End Set
    End Property
    Public Property AddressLine2() As String
        Get
            Return m_AddressLine2
        End Get
        Set(ByVal value As String)
            If m_AddressLine2 <> value Then
                m_AddressLine2 = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AddressLine2"))
            End If
        End Set
    End Property
    Public Property Phone() As String
        Get
            Return m_Phone
        End Get
        Set(ByVal value As String)
            If m_Phone <> value Then
                m_Phone = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Phone"))
            End If
        End Set
    End Property
    Public Property PIN() As String
        Get
            Return m_PIN
        End Get
        Set(ByVal value As String)
            If m_PIN <> value Then
                m_PIN = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("PIN"))
            End If
        End Set
    End Property
    Public Property Comment() As String
        Get
            Return m_Comment
        End Get
        Set(ByVal value As String)
            If m_Comment <> value Then
                m_Comment = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Comment"))
            End If
        End Set
    End Property
    Public Property Commissionerate() As String
        Get
            Return m_Commissionerate
        End Get
        Set(ByVal value As String)
            If m_Commissionerate <> value Then
                m_Commissionerate = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Commissionerate"))
            End If
        End Set
    End Property
    Public Property Division() As String
        Get
            Return m_Division
        End Get
        Set(ByVal value As String)
            If m_Division <> value Then
                m_Division = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Division"))
            End If
        End Set
    End Property
    Public Property Range() As String
        Get
            Return m_Range
        End Get
        Set(ByVal value As String)
            If m_Range <> value Then
                m_Range = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Range"))
            End If
        End Set
    End Property
    Public Property AddressModified() As String
        Get
            Return m_AddressModified
        End Get
        Set(ByVal value As String)
            If m_AddressModified <> value Then
                m_AddressModified = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AddressModified"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Arguments are positional, and their order differs from the field order: AssesseeModified
    ''' follows STCNumber, and AddressModified comes last. Values pass through the setters, so a
    ''' Nothing or "" argument leaves its field Nothing. The events raised here cannot reach a
    ''' handler attached from outside, since the object is not yet returned.
    ''' </summary>
    Sub New(ByVal _AssesseeID As String, ByVal _AssesseeName As String, ByVal _STCNumber As String _
            , ByVal _AssesseeModified As String _
            , ByVal _AddressLine1 As String, ByVal _AddressLine2 As String, ByVal _Phone As String _
            , ByVal _PIN As String, ByVal _Comment As String _
            , ByVal _Commissionerate As String, ByVal _Division As String, ByVal _Range As String _
            , ByVal _AddressModified As String)
        AssesseeID = _AssesseeID : AssesseeName = _AssesseeName : STCNumber = _STCNumber
        AssesseeModified = _AssesseeModified
        AddressLine1 = _AddressLine1 : AddressLine2 = _AddressLine2 : Phone = _Phone
        PIN = _PIN : Comment = _Comment : Commissionerate = _Commissionerate
        Division = _Division : Range = _Range
        AddressModified = _AddressModified
    End Sub
    ' Declare the PropertyChanged event.
    Public Event PropertyChanged As PropertyChangedEventHandler _
            Implements INotifyPropertyChanged.PropertyChanged
End Class
