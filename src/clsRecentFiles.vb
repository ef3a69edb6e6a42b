''' <summary>
''' Class for a recently opened file
''' </summary>
<Serializable()> _
Public Class clsRecentFiles
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Change flag shared by every setter except Logo, and cleared only by ResetChanges.
    ''' </summary>
    Protected m_Changed As Boolean = False

#Region "Constructor"

    ''' <summary>
    ''' Visual Basic string comparison treats a Nothing field as equal to an empty string. The three
    ''' empty names therefore do not set the change flag.
    ''' </summary>
    Public Sub New()
        Me.New("", "", "")
    End Sub

    Public Sub New(ByVal _FullFileName As String, _
                    ByVal _FileNameWithoutPath As String, _
                    ByVal _Assessee As String _
                    )
        ' Assigned through the properties, so non-empty arguments set the change flag and raise
        ' PropertyChanged.
        FullFileName = _FullFileName
        FileNameWithoutPath = _FileNameWithoutPath
        Assessee = _Assessee

        Try
            ' EntryTime's setter has no equality check, so this line always sets the change flag.
            ' A newly built entry therefore reports IsChanged True until ResetChanges is called.
            ' The logo comes from the embedded resources.
            EntryTime = Now
            Logo = My.Resources.FileShiraLogo16
        Catch ex As Exception
            ' Failures here are swallowed, and a message box appears only under a debugger.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("Error on {1}{0}Msg{2}{0}{0}{3}", Environment.NewLine, _
                                                "clsRecentFiles.New ", _
                                                ex.Message, _
                                                ex.StackTrace _
                                                ))
            End If
        End Try



    End Sub

#End Region

#Region "Methods"
    Public Sub ResetChanges()
        m_Changed = False
    End Sub

    Public Function IsChanged()
        Return m_Changed
    End Function


#End Region

#Region "Fields"

#End Region

#Region "Settings"

    Private m_FullFileName As String
    Public Property FullFileName() As String
        Get
            Return m_FullFileName
        End Get
        Set(ByVal value As String)
            ' Only a differing value is stored, flagged and announced, so assigning the same name
            ' again is silent. The FileNameWithoutPath and Assessee setters work the same way.
            If m_FullFileName <> value Then
                m_FullFileName = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("FullFileName"))
            End If
        End Set
    End Property

    Private m_FileNameWithoutPath As String
    Public Property FileNameWithoutPath() As String
        Get
            Return m_FileNameWithoutPath
        End Get
        Set(ByVal value As String)
            If m_FileNameWithoutPath <> value Then
                m_FileNameWithoutPath = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("FileNameWithoutPath"))
            End If
        End Set
    End Property

    Private m_Assessee As String
    Public Property Assessee() As String
        Get
            Return m_Assessee
        End Get
        Set(ByVal value As String)
            If m_Assessee <> value Then
                m_Assessee = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Assessee"))
            End If
        End Set
    End Property

    Private m_Logo As System.Drawing.Image
    ''' <summary>
    ''' XML serialization leaves this property out. XmlSerializer rebuilds objects through the
    ''' parameterless constructor, which assigns the resource logo again. The setter does not touch
    ''' the change flag, so replacing the image never counts as an edit.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnore()> _
    Public Property Logo() As System.Drawing.Image
        Get
            Return m_Logo
        End Get
        Set(ByVal value As System.Drawing.Image)
            m_Logo = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Logo"))
        End Set
    End Property

    ''' <summary>
    ''' This initializer runs before the constructor body, which then replaces the value with its
    ''' own Now.
    ''' </summary>
    Private m_EntryTime As Date = Now
    Public Property EntryTime() As Date
        Get
            Return m_EntryTime
        End Get
        Set(ByVal value As Date)
            ' There is no equality check, so each assignment sets the change flag and raises
            ' PropertyChanged, even one with the same time. FileCreated and FileModified behave
            ' the same.
            m_EntryTime = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("EntryTime"))
        End Set
    End Property


    ''' <summary>
    ''' Starts as the construction time, and this class never reads the file system to update it.
    ''' </summary>
    Private m_FileCreated As Date = Now
    Public Property FileCreated() As Date
        Get
            Return m_FileCreated
        End Get
        Set(ByVal value As Date)
            m_FileCreated = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("FileCreated"))
        End Set
    End Property


    Private m_FileModified As Date = Now
    Public Property FileModified() As Date
        Get
            Return m_FileModified
        End Get
        Set(ByVal value As Date)
            m_FileModified = value
            m_Changed = True
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("FileModified"))
        End Set
    End Property

#End Region

#Region "Methods"

    Public Function Clone() As clsRecentFiles
        ' The new instance already carries the resource logo from its constructor, so Logo is not
        ' copied. Because assigning EntryTime always sets the flag, the clone reports IsChanged
        ' True.
        Dim retval As New clsRecentFiles

        With retval
            .FullFileName = FullFileName
            .FileNameWithoutPath = FileNameWithoutPath
            .Assessee = Assessee
            .EntryTime = EntryTime
            .FileCreated = FileCreated
            .FileModified = FileModified

        End With

        Return retval

    End Function

    ''' <summary>
    ''' Copies only the two names, Assessee and EntryTime. FileCreated, FileModified and Logo keep
    ''' this object's current values. The result is always True.
    ''' </summary>
    Public Function SetValues(ByVal Settings As clsRecentFiles) As Boolean

        FullFileName = Settings.FullFileName
        FileNameWithoutPath = Settings.FileNameWithoutPath
        Assessee = Settings.Assessee
        EntryTime = Settings.EntryTime

        Return True

    End Function


#End Region

#Region "INotifyPropertyChanged Members"

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

#End Region

End Class
