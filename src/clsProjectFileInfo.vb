' Holds a project file path, the handle of the tab that shows it, and its assessee name. A setter
' raises PropertyChanged only when it actually changes a value, so bound controls are not notified
' of repeated assignments.
Imports Microsoft.VisualBasic
Imports System.IO
Imports System.ComponentModel


Public Class clsProjectFileInfo
    Implements System.ComponentModel.INotifyPropertyChanged

    Private m_FullFileName As String
    Public Property FullFileName() As String
        Get
            Return Me.m_FullFileName
        End Get
        Set(ByVal value As String)
            ' VB string inequality treats Nothing and an empty string as equal, so assigning "" to
            ' an unset field raises no event and leaves the field Nothing.
            If Me.m_FullFileName <> value Then
                Me.m_FullFileName = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("FullFileName"))
            End If
        End Set
    End Property

    Private m_TabID As IntPtr
    Public Property TabID() As IntPtr
        Get
            Return Me.m_TabID
        End Get
        Set(ByVal value As IntPtr)
            If Me.m_TabID <> value Then
                Me.m_TabID = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("TabID"))
            End If
        End Set
    End Property

    Private m_AssesseeName As String
    Public Property AssesseeName() As String
        Get
            Return Me.m_AssesseeName
        End Get
        Set(ByVal value As String)
            If Me.m_AssesseeName <> value Then
                Me.m_AssesseeName = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AssesseeName"))
            End If
        End Set
    End Property
    Public ReadOnly Property NameWithoutPath() As String
        Get
            ' GetFileNameWithoutExtension drops the folder and the extension, e.g. a\b\Client.sdf
            ' gives Client; a Nothing path gives Nothing.
            Return System.IO.Path.GetFileNameWithoutExtension(Me.m_FullFileName)
        End Get
    End Property


    Public Sub New(ByVal _FullFileName As String, ByVal _TabID As IntPtr, ByVal _AssesseeName As String)
        FullFileName = _FullFileName
        TabID = _TabID
        AssesseeName = _AssesseeName

    End Sub

    Public Sub New()
        ' Nothing for an IntPtr is IntPtr.Zero, so the chained constructor leaves every field at
        ' its default. No handler can be attached yet, so any event raised during construction
        ' goes unseen.
        Me.New("", Nothing, "")
    End Sub

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

End Class
