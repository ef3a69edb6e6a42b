' Carries one validation result: a message, its ValidationResultType, a source label and the
' object it concerns. Every constructor chains down to the four-argument one, which fills gaps
' with an empty source, no object and ValidationResultType.None. ToString returns the message, so
' instances display as text in lists.
Imports System.ComponentModel

<System.Serializable()> _
Public Class clsValidateInfo
    Implements INotifyPropertyChanged

    Private _SrcObject As Object
    Public Property SrcObject() As Object
        Get
            Return _SrcObject
        End Get
        Set(ByVal value As Object)

        End Set
    End Property

    Private m_ResultType As ValidationResultType
    Public Property ResultType() As ValidationResultType
        Get
            Return Me.m_ResultType
        End Get
        Set(ByVal value As ValidationResultType)
            ' Only a real change raises PropertyChanged, so assigning the same result type again
            ' does not notify bound views.
            If Me.m_ResultType <> value Then
                Me.m_ResultType = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ResultType"))
            End If
        End Set
    End Property

    Private m_Message As String
    Public Property Message() As String
        Get
            Return Me.m_Message
        End Get
        Set(ByVal value As String)
            ' As with the other string properties, Nothing and an empty string compare equal here,
            ' so switching between them raises no event.
            If Me.m_Message <> value Then
                Me.m_Message = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Message"))
            End If
        End Set
    End Property

    Private m_Source As String
    Public Property Source() As String
        Get
            Return Me.m_Source
        End Get
        Set(ByVal value As String)
            If Me.m_Source <> value Then
                Me.m_Source = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Source"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Values are assigned through the property setters, but events raised during construction
    ''' reach no handler because none can be attached yet.
    ''' </summary>
    Public Sub New(ByVal SourceControl As Object, ByVal ErrSource As String, ByVal ValidationMessage As String, ByVal ResultTypeValidation As ValidationResultType)
        Me.Message = ValidationMessage
        Me.ResultType = ResultTypeValidation
        Me.SrcObject = SourceControl
        Me.Source = ErrSource
    End Sub
    Public Sub New(ByVal ErrSource As String, ByVal ValidationMessage As String, ByVal ResultTypeValidation As ValidationResultType)
        Me.New(Nothing, ErrSource, ValidationMessage, ResultTypeValidation)
    End Sub

    Public Sub New(ByVal ValidationMessage As String, ByVal ResultTypeValidation As ValidationResultType)
        Me.New("", ValidationMessage, ResultTypeValidation)
    End Sub
    ''' <summary>
    ''' A message-only result gets ValidationResultType.None and an empty source.
    ''' </summary>
    Public Sub New(ByVal ValidationMessage As String)
        Me.New(ValidationMessage, ValidationResultType.None)
    End Sub
    Public Sub New()
        Me.New("", ValidationResultType.None)
    End Sub
    Public Overrides Function ToString() As String
        Return Me.Message
    End Function
    ''' <summary>
    ''' Builds a new instance and assigns Source, Message and ResultType through its setters. The
    ''' copy has its own PropertyChanged event, so handlers on the original are not carried over. On
    ''' an exception the message is shown and the partly filled copy is still returned.
    ''' </summary>
    Public Function Copy() As clsValidateInfo
        Dim CopyVldInfo As New clsValidateInfo
        Try
            With CopyVldInfo
                .Source = Me.Source
                .SrcObject = Me.SrcObject
                .Message = Me.Message
                .ResultType = Me.ResultType
            End With
            Return CopyVldInfo
        Catch ex As Exception
            MsgBox("ValidateInfoCopy " & ex.Message)
            Return CopyVldInfo
        End Try
    End Function

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
End Class
