' Holds three directory settings (XML output, data files, backups) that start at My Documents and
' are kept pointing at existing directories. Each setter falls back to My Documents when given a
' missing directory, marks the object changed when the new value differs, and raises
' PropertyChanged. The first SetPreferredValues overload picks a folder on a non-system fixed
' drive. The second copies another instance's locations, creating any missing directories.
' ResetChanges and IsChanged manage the change flag, while Clone and SetValues copy through the
' setters, so the same fallback applies.
Imports EvsaTia.SetFolderIcon

<Serializable()> _
Public Class clsXmlSettings
    Implements ComponentModel.INotifyPropertyChanged
    Private m_XmlOutputLocation As String
    Private m_DataFileLocation As String
    Private m_BackupLocation As String
    ''' <summary>
    ''' Set by any setter whose value differs from the stored field, and cleared only by
    ''' ResetChanges.
    ''' </summary>
    Protected m_Changed As Boolean = False

    ''' <summary>
    ''' Every setter raises this after storing, even when the value did not change.
    ''' </summary>
    Event PropertyChanged(Obj As Object, args As ComponentModel.PropertyChangedEventArgs) Implements ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Writes the fields directly, so no PropertyChanged is raised and m_Changed stays False.
    ''' </summary>
    Public Sub New()
        'set object defaults
        m_XmlOutputLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        m_DataFileLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        m_BackupLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
    End Sub

    Friend Sub SetPreferredValues()
        Try
            ' Takes the first ready fixed drive whose root differs from the system directory's
            ' root. For example, with the system on C: and a ready fixed D:, this yields "D:\".
            ' FirstOrDefault gives Nothing when no such drive exists, and then all three locations
            ' stay as they were.
            Dim strDriveLetter As String = (From c In My.Computer.FileSystem.Drives
                                   Where c.IsReady = True AndAlso c.DriveType = IO.DriveType.Fixed AndAlso c.RootDirectory.FullName <> IO.Directory.GetDirectoryRoot(Environment.SystemDirectory)
                                   Select c.RootDirectory.FullName).ToList.FirstOrDefault


            If Not strDriveLetter Is Nothing Then

                Try
                    Dim strDortazaDirectory As String = IO.Path.Combine(strDriveLetter, "Dortaza ST3 Data")
                    ' The folder is created only if absent. The last argument to SET_FOLDER_ICON
                    ' is "1" for a folder just created here and "0" for one that already existed.
                    ' Icon failures are swallowed, so the locations are still set.
                    If Not IO.Directory.Exists(strDortazaDirectory) Then
                        IO.Directory.CreateDirectory(strDortazaDirectory)
                        Try
                            clsGlobals.SET_FOLDER_ICON(strDortazaDirectory, clsGlobals.DataIconFile, "Dortaza ST3 Data document folder", "0", "1")
                        Catch ex As Exception
                        End Try
                    Else
                        Try
                            clsGlobals.SET_FOLDER_ICON(strDortazaDirectory, clsGlobals.DataIconFile, "Dortaza ST3 Data document folder", "0", "0")
                        Catch ex As Exception
                        End Try
                    End If

                    ' Assigns the fields directly, bypassing the setters, so neither m_Changed nor
                    ' PropertyChanged is affected.
                    m_XmlOutputLocation = strDortazaDirectory
                    m_DataFileLocation = strDortazaDirectory
                    m_BackupLocation = strDortazaDirectory
                Catch ex As Exception
                    ' Reached if building the path or creating the folder throws; all three
                    ' locations revert to My Documents.
                    m_XmlOutputLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                    m_DataFileLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                    m_BackupLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                    ' The message box appears only under a debugger, and its button result is not
                    ' used.
                    If System.Diagnostics.Debugger.IsAttached Then
                        MessageBox.Show(String.Format("{1}{0}{2}{0}{3}", Environment.NewLine, "SetPreferredValues.DortazaDirectory: ", ex.Message, ex.StackTrace, Convert.ToString(ex.InnerException)), "XmlSettings.SetPreferredValues", MessageBoxButtons.AbortRetryIgnore)
                    End If
                End Try

            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}{0}{2}{0}{3}", Environment.NewLine, "SetPreferredValues: ", ex.Message, ex.StackTrace, Convert.ToString(ex.InnerException)), "XmlSettings.SetPreferredValues", MessageBoxButtons.AbortRetryIgnore)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Copies each location from Obj in its own Try, so a failure on one still lets the other two
    ''' proceed. The setters are used, so m_Changed and PropertyChanged follow the usual rules.
    ''' </summary>
    Friend Sub SetPreferredValues(ByVal Obj As clsXmlSettings)
        Try

            Try
                ' Obj's getter already replaces a missing stored directory with My Documents, so
                ' the value read here is normally an existing directory. That makes the Else
                ' branch the usual path.
                If Not IO.Directory.Exists(Obj.XmlOutputLocation) Then
                    Try
                        ' If creation throws, the inner Catch leaves this location unchanged.
                        IO.Directory.CreateDirectory(Obj.XmlOutputLocation)
                        XmlOutputLocation = Obj.XmlOutputLocation
                    Catch ex As Exception
                    End Try
                Else
                    XmlOutputLocation = Obj.XmlOutputLocation
                End If
            Catch ex As Exception
                If System.Diagnostics.Debugger.IsAttached Then
                    MessageBox.Show(String.Format("{1}{0}{2}{0}{3}", Environment.NewLine, "SetPreferredValues(Obj).XmlOutputLocation: ", ex.Message, ex.StackTrace, Convert.ToString(ex.InnerException)), "XmlSettings.SetPreferredValues(Obj).XmlOutputLocation", MessageBoxButtons.AbortRetryIgnore)
                End If
            End Try

            Try
                If Not IO.Directory.Exists(Obj.DataFileLocation) Then
                    Try
                        IO.Directory.CreateDirectory(Obj.DataFileLocation)
                        DataFileLocation = Obj.DataFileLocation
                        ' Unlike the output location, data and backup locations also get
                        ' SET_FOLDER_ICON. Here the call shares the creation Try, so its failure
                        ' is silently swallowed. In the Else branch the same failure reaches the
                        ' outer Catch instead.
                        clsGlobals.SET_FOLDER_ICON(DataFileLocation, clsGlobals.DataIconFile, "Dortaza ST3 Data document folder", "0", "1")
                    Catch ex As Exception
                    End Try
                Else
                    DataFileLocation = Obj.DataFileLocation
                    clsGlobals.SET_FOLDER_ICON(DataFileLocation, clsGlobals.DataIconFile, "Dortaza ST3 Data document folder", "0", "0")
                End If
            Catch ex As Exception
                If System.Diagnostics.Debugger.IsAttached Then
                    MessageBox.Show(String.Format("{1}{0}{2}{0}{3}", Environment.NewLine, "SetPreferredValues(Obj).DataFileLocation: ", ex.Message, ex.StackTrace, Convert.ToString(ex.InnerException)), "XmlSettings.SetPreferredValues(Obj).DataFileLocation", MessageBoxButtons.AbortRetryIgnore)
                End If
            End Try

            Try
                If Not IO.Directory.Exists(Obj.BackupLocation) Then
                    Try
                        IO.Directory.CreateDirectory(Obj.BackupLocation)
                        BackupLocation = Obj.BackupLocation
                        clsGlobals.SET_FOLDER_ICON(BackupLocation, clsGlobals.DataIconFile, "Dortaza ST3 Data document folder", "0", "1")
                    Catch ex As Exception
                    End Try
                Else
                    BackupLocation = Obj.BackupLocation
                    clsGlobals.SET_FOLDER_ICON(BackupLocation, clsGlobals.DataIconFile, "Dortaza ST3 Data document folder", "0", "0")
                End If
            Catch ex As Exception
                If System.Diagnostics.Debugger.IsAttached Then
                    MessageBox.Show(String.Format("{1}{0}{2}{0}{3}", Environment.NewLine, "SetPreferredValues(Obj).BackupLocation: ", ex.Message, ex.StackTrace, Convert.ToString(ex.InnerException)), "XmlSettings.SetPreferredValues(Obj).BackupLocation", MessageBoxButtons.AbortRetryIgnore)
                End If
            End Try

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}{0}{2}{0}{3}", Environment.NewLine, "SetPreferredValues(Obj): ", ex.Message, ex.StackTrace, Convert.ToString(ex.InnerException)), "XmlSettings.SetPreferredValues(Obj)", MessageBoxButtons.AbortRetryIgnore)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The getter rewrites the field to My Documents if the stored directory no longer exists. It
    ''' raises no event and leaves m_Changed alone.
    ''' </summary>
    Public Property XmlOutputLocation() As String
        Get
            If Not My.Computer.FileSystem.DirectoryExists(m_XmlOutputLocation) Then m_XmlOutputLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            Return m_XmlOutputLocation
        End Get
        Set(ByVal value As String)
            ' Compares the raw value before any fallback. For example, setting a missing "X:\Data"
            ' while the field holds My Documents sets m_Changed to True, even though My Documents
            ' is what ends up stored.
            If value <> m_XmlOutputLocation Then
                m_Changed = True
            End If
            If Not My.Computer.FileSystem.DirectoryExists(value) Then
                m_XmlOutputLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            Else
                m_XmlOutputLocation = value
            End If
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs("XmlOutputLocation"))
        End Set
    End Property

    ''' <summary>
    ''' Same get and set rules as XmlOutputLocation, applied to the data file directory.
    ''' </summary>
    Public Property DataFileLocation() As String
        Get
            If Not My.Computer.FileSystem.DirectoryExists(m_DataFileLocation) Then m_DataFileLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            Return m_DataFileLocation
        End Get
        Set(ByVal value As String)
            If value <> m_DataFileLocation Then
                m_Changed = True
            End If
            If Not My.Computer.FileSystem.DirectoryExists(value) Then
                m_DataFileLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            Else
                m_DataFileLocation = value
            End If
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs("DataFileLocation"))
        End Set
    End Property

    ''' <summary>
    ''' Same get and set rules as XmlOutputLocation, applied to the backup directory.
    ''' </summary>
    Public Property BackupLocation() As String
        Get
            If Not My.Computer.FileSystem.DirectoryExists(m_BackupLocation) Then m_BackupLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            Return m_BackupLocation
        End Get
        Set(ByVal value As String)
            If value <> m_BackupLocation Then
                m_Changed = True
            End If
            If Not My.Computer.FileSystem.DirectoryExists(value) Then
                m_BackupLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            Else
                m_BackupLocation = value
            End If
            RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs("BackupLocation"))
        End Set
    End Property

    Public Sub ResetChanges()
        m_Changed = False
    End Sub

    ''' <summary>
    ''' No As clause is given, so callers receive the Boolean typed as Object.
    ''' </summary>
    Public Function IsChanged()
        Return m_Changed
    End Function

    ''' <summary>
    ''' Each value comes from this instance's getters, so only existing paths or My Documents are
    ''' copied. The new object's setters mark it changed wherever a value differs from its My
    ''' Documents default. This object's m_Changed is not copied.
    ''' </summary>
    Public Function Clone() As clsXmlSettings
        Dim stNewXmlSettings As New clsXmlSettings
        stNewXmlSettings.XmlOutputLocation = XmlOutputLocation
        stNewXmlSettings.BackupLocation = BackupLocation
        stNewXmlSettings.DataFileLocation = DataFileLocation
        Return stNewXmlSettings
    End Function


    ''' <summary>
    ''' Copies through the setters in the order output, backup, data, so PropertyChanged fires in
    ''' that order. The result is always True.
    ''' </summary>
    Public Function SetValues(ByVal Settings As clsXmlSettings) As Boolean
        XmlOutputLocation = Settings.XmlOutputLocation
        BackupLocation = Settings.BackupLocation
        DataFileLocation = Settings.DataFileLocation

        Return True

    End Function

End Class
