''' <summary>
''' Has details about backup settings
''' </summary>
<Serializable()> _
Public Class clsBackupRestoreSettings
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Constructor"

    ''' <summary>
    ''' Fields are written directly here rather than through the properties, so construction raises
    ''' no PropertyChanged and leaves the change flag False. The backup folder defaults to the
    ''' user's Documents folder and the restoration file to an empty string.
    ''' </summary>
    Public Sub New()
        m_Changed = False
        m_BackupDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        m_RestorationFile = ""
    End Sub


    ''' <summary>
    ''' Use to set any initial values.  These go NOT considered as changed settings.
    ''' </summary>
    Friend Sub SetPreferredValues(ByVal _PreferredBackupDirectory As String)
        ' Writes the field directly, so a preferred folder does not count as a change and raises
        ' no event. A path that does not exist leaves the current value in place.
        Try
            If System.IO.Directory.Exists(_PreferredBackupDirectory) Then
                m_BackupDirectory = _PreferredBackupDirectory
            End If
        Catch ex As Exception
            ' Any exception from the existence check falls back to the Documents folder. The
            ' details are shown only when a debugger is attached.
            m_BackupDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments

            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}{0}{2}{0}{3}", Environment.NewLine, _
                                                "SetPreferredValues: ", _
                                                ex.Message, _
                                                ex.StackTrace, _
                                                ex.InnerException.ToString _
                                                ), _
                                "XmlSettings.SetPreferredValues", MessageBoxButtons.AbortRetryIgnore)
            End If
        End Try

    End Sub

#End Region

#Region "Fields"
    Private m_BackupDirectory As String
    Private m_RestorationFile As String
#End Region

#Region "Property"


    Public Property BackupDirectory() As String
        Get
            Return m_BackupDirectory
        End Get
        Set(ByVal value As String)
            ' A differing value is kept only if that folder exists; otherwise the Documents folder
            ' is stored instead. The flag and event fire whenever the incoming value differed, so
            ' if the folder is already Documents, assigning a missing path still marks the object
            ' changed.
            If m_BackupDirectory <> value Then
                m_BackupDirectory = value
                If My.Computer.FileSystem.DirectoryExists(value) = False Then
                    m_BackupDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                Else
                    m_BackupDirectory = value
                End If
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("BackupDirectory"))
            End If
        End Set
    End Property

    Public Property RestorationFile() As String
        Get
            Return m_RestorationFile
        End Get
        Set(ByVal value As String)
            ' There is no path check here, unlike BackupDirectory. Only a value that differs from
            ' the stored one marks the object changed.
            If m_RestorationFile <> value Then
                m_RestorationFile = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("RestorationFile"))
            End If
        End Set
    End Property

#End Region

#Region "Methods"

    Public Function Clone() As clsBackupRestoreSettings
        ' The copy is built through the property setters, so its backup folder is checked again
        ' for existence. Its change flag is set whenever a copied value differs from the
        ' constructor defaults.
        Dim retval As New clsBackupRestoreSettings
        With retval
            .BackupDirectory = BackupDirectory
            .RestorationFile = RestorationFile
        End With
        Return retval

    End Function

    Public Function SetValues(ByVal Settings As clsBackupRestoreSettings) As Boolean
        ' Goes through the setters, so only values that differ from the current ones mark this
        ' object changed and raise events. The result is always True.
        BackupDirectory = Settings.BackupDirectory
        RestorationFile = Settings.RestorationFile

        Return True
    End Function

    Public Sub ResetChanges()
        ' Clears the flag shared by both setters. IsChanged then stays False until a setter stores
        ' a different value.
        m_Changed = False
    End Sub

    Public Function IsChanged()
        Return m_Changed
    End Function


#End Region

#Region "INotifyPropertyChanged Members"

    ''' <summary>
    ''' Set by each property setter when it stores a different value, and cleared by the constructor
    ''' and ResetChanges. Being Protected, derived classes can also read or set it.
    ''' </summary>
    Protected m_Changed As Boolean

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged


#End Region


End Class
