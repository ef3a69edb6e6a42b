Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' The program's settings: the folder settings, the return settings, the backup settings and the
''' recently opened files. They are kept as XML, one file per program version, in the settings
''' folder under the user's application data.
''' </summary>
<Serializable()> _
Public Class clsSettings

    Private Const SETTINGS_FILE_PREFIX As String = "ST3Settings_"
    Private Const SETTINGS_FILE_EXTENSION As String = ".xml"

    Private m_XmlSettings As New clsXmlSettings
    Private m_ReturnSettings As New clsReturnSettings
    Private m_BackupRestoreSettings As New clsBackupRestoreSettings
    Private m_RecentFiles As New List(Of clsRecentFiles)
    Private m_Version As String = ""
    Private m_SettingsRecreated As Boolean = False
    Protected m_Changed As Boolean = False

#Region "Properties"

    Public Property XmlSettings() As clsXmlSettings
        Get
            Return m_XmlSettings
        End Get
        Set(ByVal value As clsXmlSettings)
            m_XmlSettings = value
        End Set
    End Property

    Public Property ReturnSettings() As clsReturnSettings
        Get
            Return m_ReturnSettings
        End Get
        Set(ByVal value As clsReturnSettings)
            m_ReturnSettings = value
        End Set
    End Property

    Public Property BackupRestoreSettings() As clsBackupRestoreSettings
        Get
            Return m_BackupRestoreSettings
        End Get
        Set(ByVal value As clsBackupRestoreSettings)
            m_BackupRestoreSettings = value
        End Set
    End Property

    Public Property RecentFiles() As List(Of clsRecentFiles)
        Get
            Return m_RecentFiles
        End Get
        Set(ByVal value As List(Of clsRecentFiles))
            m_RecentFiles = value
        End Set
    End Property

    ''' <summary>
    ''' The program version (clsGlobals.GetVersionString) these settings were last upgraded to.
    ''' </summary>
    Public Property Version() As String
        Get
            Return m_Version
        End Get
        Set(ByVal value As String)
            If m_Version <> value Then
                m_Version = value
                m_Changed = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' True when Load found no readable settings file for this version and made new settings.
    ''' </summary>
    <XmlIgnore()> _
    Public ReadOnly Property SettingsRecreated() As Boolean
        Get
            Return m_SettingsRecreated
        End Get
    End Property

    ''' <summary>
    ''' The folder that holds the settings files of every version.
    ''' </summary>
    <XmlIgnore()> _
    Public ReadOnly Property FileFolder() As String
        Get
            Return Path.GetDirectoryName(GetFileName())
        End Get
    End Property

    ''' <summary>
    ''' This version's settings file in FileFolder.
    ''' </summary>
    Private Shared Function GetFileName() As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), clsGlobals.PROJECT_NAME,
                            SETTINGS_FILE_PREFIX & clsGlobals.GetVersionString() & SETTINGS_FILE_EXTENSION)
    End Function

#End Region

#Region "Methods"

    ''' <summary>
    ''' Reads this version's settings file. When it is missing or cannot be read, new settings
    ''' with the preferred folders are made and marked as recreated. Either way the result
    ''' reports no changes.
    ''' </summary>
    Public Shared Function Load() As clsSettings
        Dim Settings As clsSettings = Nothing
        Dim lFileName As String = GetFileName()
        Try
            If File.Exists(lFileName) Then
                Settings = ReadFile(lFileName)
            End If
        Catch ex As Exception
            Settings = Nothing
            If Debugger.IsAttached Then
                MessageBox.Show("clsSettings.Load " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

        If Settings Is Nothing Then
            Settings = New clsSettings
            Settings.XmlSettings.SetPreferredValues()
            Settings.BackupRestoreSettings.SetPreferredValues(Settings.XmlSettings.BackupLocation)
            Settings.Version = clsGlobals.GetVersionString()
            Settings.m_SettingsRecreated = True
        End If
        Settings.ResetChanges()
        Return Settings
    End Function

    Private Shared Function ReadFile(ByVal FullFileName As String) As clsSettings
        Dim Serializer As New XmlSerializer(GetType(clsSettings))
        Using fs As New FileStream(FullFileName, FileMode.Open, FileAccess.Read)
            Return CType(Serializer.Deserialize(fs), clsSettings)
        End Using
    End Function

    ''' <summary>
    ''' Writes the settings to this version's file. Returns False when that fails.
    ''' </summary>
    Public Function Save() As Boolean
        Try
            Directory.CreateDirectory(FileFolder)
            Dim Serializer As New XmlSerializer(GetType(clsSettings))
            Using fs As New FileStream(GetFileName(), FileMode.Create, FileAccess.Write)
                Serializer.Serialize(fs, Me)
            End Using
            ResetChanges()
            Return True
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("clsSettings.Save " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Takes the values and recent files of the newest readable settings file with the given
    ''' extension in Folder, other than this version's own file. Returns False when there is none.
    ''' </summary>
    Public Function UpgradeFromExisting(ByVal Folder As String, ByVal Extension As String) As Boolean
        If Not Directory.Exists(Folder) Then Return False
        Dim Files = New DirectoryInfo(Folder).GetFiles("*" & Extension).OrderByDescending(Function(finf) finf.LastWriteTime)
        For Each finf In Files
            If String.Equals(finf.FullName, Path.GetFullPath(GetFileName()), StringComparison.OrdinalIgnoreCase) Then Continue For
            Dim OldSettings As clsSettings
            Try
                OldSettings = ReadFile(finf.FullName)
            Catch ex As Exception
                Continue For
            End Try
            If OldSettings Is Nothing Then Continue For
            SetValues(OldSettings)
            RecentFiles = OldSettings.RecentFiles
            m_Changed = True
            Return True
        Next
        Return False
    End Function

    Public Function Clone() As clsSettings
        Dim retval As New clsSettings
        With retval
            .XmlSettings = XmlSettings.Clone
            .ReturnSettings = ReturnSettings.Clone
            .BackupRestoreSettings = BackupRestoreSettings.Clone
            For Each RecentObj In RecentFiles
                .RecentFiles.Add(RecentObj.Clone)
            Next
            .Version = Version
            .m_SettingsRecreated = m_SettingsRecreated
            .ResetChanges()
        End With
        Return retval
    End Function

    ''' <summary>
    ''' Goes through the parts' SetValues, so only values that differ mark these settings changed.
    ''' Always returns True.
    ''' </summary>
    Public Function SetValues(ByVal Settings As clsSettings) As Boolean
        XmlSettings.SetValues(Settings.XmlSettings)
        ReturnSettings.SetValues(Settings.ReturnSettings)
        BackupRestoreSettings.SetValues(Settings.BackupRestoreSettings)
        Return True
    End Function

    Public Sub ResetChanges()
        m_Changed = False
        XmlSettings.ResetChanges()
        ReturnSettings.ResetChanges()
        BackupRestoreSettings.ResetChanges()
    End Sub

    Public Function IsChanged() As Boolean
        Return m_Changed OrElse XmlSettings.IsChanged OrElse ReturnSettings.IsChanged OrElse BackupRestoreSettings.IsChanged
    End Function

#End Region

End Class
