Imports System.Runtime.InteropServices
Namespace SetFolderIcon
    ''' <summary>
    ''' Gives a folder an Explorer icon and tooltip by writing desktop.ini, hiding it, and setting
    ''' the folder's System attribute. Explorer reads desktop.ini only on folders marked System or
    ''' ReadOnly.
    ''' </summary>
    Public Class clsChangeFolderIcon
        Private m_FolderPath As String
        Private m_IniPath As String

        Public Property FolderPath() As String
            Get
                Return m_FolderPath
            End Get
            Set(ByVal value As String)
                m_FolderPath = value
            End Set
        End Property

        Public Property IniPath() As String
            Get
                Return m_IniPath
            End Get
            Set(ByVal value As String)
                m_IniPath = value
            End Set
        End Property

        ''' <summary>
        ''' Checks whether directory exists, creates the directory if it doesn't exist
        ''' </summary>
        Private Function CreateFolder() As Boolean
            ' A blank or whitespace path returns False without touching the disk. Trim turns
            ' Nothing into "", so Nothing does too.
            If Trim(FolderPath).Length = 0 Then
                Return False
            End If

            If IO.Directory.Exists(FolderPath) Then
                Return True
            End If
            Try
                IO.Directory.CreateDirectory(FolderPath)
            Catch ex As Exception
                Return False
            End Try

            Return True
        End Function

        Public Sub New(ByVal folderPath As String)
            Me.FolderPath = folderPath
        End Sub

        ''' <summary>
        ''' Changes the folder icon in windows explorer, 
        ''' Note: you can change the icon of a subfolder inside an already IconChanged folder, just
        ''' specify the subfolder path in the folderPath
        ''' </summary>
        Public Sub CreateFolderIcon(ByVal iconFilePath As String, ByVal iconIndex As Integer, ByVal infoTip As String, Optional ByVal sNoSharing As String = "0", Optional ByVal sConfirmFileOp As String = "1")
            ' Specify whether the icon is taken from a dll/exe file rather than from an *.ico file
            Dim bGetIconFromDLL As Boolean

            If Not CreateFolder() Then Exit Sub
            ' Any extension other than .ico, compared case-insensitively, is treated as a resource
            ' file such as an exe or dll. This includes no extension at all.
            bGetIconFromDLL = Not System.IO.Path.GetExtension(iconFilePath).ToLower.Trim.Equals(".ico")

            If Not bGetIconFromDLL Then
                Try
                    Dim sDestination As String
                    Dim sSource As String = iconFilePath
                    ' The .ico is copied into the folder, hidden, and referenced by bare file
                    ' name, so desktop.ini points at a file inside the folder. Copy errors are
                    ' swallowed.
                    sDestination = System.IO.Path.Combine(FolderPath, System.IO.Path.GetFileName(iconFilePath))
                    If System.IO.File.Exists(sDestination) Then
                        iconFilePath = System.IO.Path.GetFileName(sDestination)
                        SetFileHidden(sDestination)
                    End If
                    System.IO.File.Copy(sSource, sDestination, True)     'copies the icon file to the desired folder
                    iconFilePath = System.IO.Path.GetFileName(sDestination)                'updates the iconFilePath path, since it is now changed
                    SetFileHidden(sDestination)
                Catch ex As Exception
                    'do nothing
                End Try
            End If

            ' desktop.ini must exist before its attributes are set. The folder's System attribute
            ' comes last.
            CreateDesktopIniFile(iconFilePath, bGetIconFromDLL, iconIndex, infoTip, sNoSharing, sConfirmFileOp)
            SetIniFileAttributes()
            SetFolderAttributes()
        End Sub

        ''' <summary>
        ''' Creates the desktop.ini file inside the folder containing the information about the icon and the infotip
        ''' </summary>
        ''' <param name="iconFilePath">A valid path to *.ico/*.exe/*.dll file</param>
        ''' <param name="getIconFromDLL">A boolean, if true it gets the icons from dlls otherwise it extracts it from an icon file.
        ''' If you set getIconFromDLL parameter as false and iconFilePath as a *.dll file, icon won't be set</param>
        ''' <param name="iconIndex">If you want to extract a specific icon from the dll file specify it here, it is reset to 0 when getIconFromDLL is false</param>
        ''' <param name="infoTip">The string that will appear on mouseover</param>
        Private Function CreateDesktopIniFile(ByVal iconFilePath As String, ByVal getIconFromDLL As Boolean, ByVal iconIndex As Integer, ByVal infoTip As String, Optional ByVal sNoSharing As String = "0", Optional ByVal sConfirmFileOp As String = "1") As Boolean
            'checking to make sure valid file names were given as arguments
            If Not IO.Directory.Exists(FolderPath) Then Return False
            If Not IO.File.Exists(If(getIconFromDLL, iconFilePath, IO.Path.Combine(FolderPath, iconFilePath))) Then Return False
            'Resetting the icon index if it isn't neccessary to extract en icon
            If Not getIconFromDLL Then iconIndex = 0

            ' WritePrivateProfileString creates the file if absent and replaces only the named
            ' keys in [.ShellClassInfo]. Other sections stay.
            IniPath = System.IO.Path.Combine(FolderPath, "desktop.ini")

            'writes the entries to the file
            IniWriter.WriteValue(".ShellClassInfo", "IconFile", iconFilePath, IniPath)
            ' This is 0 for an .ico, since it holds a single icon.
            IniWriter.WriteValue(".ShellClassInfo", "IconIndex", iconIndex.ToString(), IniPath)
            IniWriter.WriteValue(".ShellClassInfo", "InfoTip", infoTip, IniPath)
            IniWriter.WriteValue(".ShellClassInfo", "NoSharing", sNoSharing, IniPath)
            IniWriter.WriteValue(".ShellClassInfo", "ConfirmFileOp", sConfirmFileOp, IniPath)
            Return True
        End Function

        ''' <summary>
        ''' Sets the initialisation file (desktop.ini) hidden and system file attributes
        ''' </summary>
        Private Function SetIniFileAttributes() As Boolean
            If Not IO.File.Exists(IniPath) Then Return False

            ' Attributes are OR-ed in, so existing ones such as ReadOnly are kept.
            If Not (IO.File.GetAttributes(IniPath) And IO.FileAttributes.Hidden) = IO.FileAttributes.Hidden Then
                IO.File.SetAttributes(IniPath, IO.File.GetAttributes(IniPath) Or IO.FileAttributes.Hidden)
            End If
            If Not (IO.File.GetAttributes(IniPath) And IO.FileAttributes.System) = IO.FileAttributes.System Then
                IO.File.SetAttributes(IniPath, IO.File.GetAttributes(IniPath) Or IO.FileAttributes.System)
            End If
            Return True
        End Function

        ''' <summary>
        ''' Returns False on a missing file or any error instead of throwing.
        ''' </summary>
        Private Function SetFileHidden(ByVal filename As String) As Boolean
            Try
                If Not IO.File.Exists(filename) Then Return False

                If Not (IO.File.GetAttributes(filename) And IO.FileAttributes.Hidden) = IO.FileAttributes.Hidden Then
                    IO.File.SetAttributes(filename, IO.File.GetAttributes(filename) Or IO.FileAttributes.Hidden)
                End If
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Sets the folder attributes as System
        ''' </summary>
        Private Function SetFolderAttributes() As Boolean
            If Not IO.Directory.Exists(FolderPath) Then Return False

            ' File.GetAttributes and SetAttributes also work on directories.
            If Not (IO.File.GetAttributes(FolderPath) And IO.FileAttributes.System) = IO.FileAttributes.System Then
                IO.File.SetAttributes(FolderPath, IO.File.GetAttributes(FolderPath) Or IO.FileAttributes.System)
            End If
            Return True
        End Function
    End Class


End Namespace
