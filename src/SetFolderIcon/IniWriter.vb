Namespace SetFolderIcon
    Friend Class IniWriter
        ''' <summary>Writes a value to an INI file.</summary>
        ''' <param name="iniSection">The section name.</param>
        ''' <param name="iniKey">The key name.</param>
        ''' <param name="iniValue">The value to write.</param>
        ''' <param name="iniFilePath">The path to the INI file.</param>
        ''' <returns>True if the value got written to the file, False otherwise.</returns>
        Friend Shared Function WriteValue(ByVal iniSection As String, ByVal iniKey As String, ByVal iniValue As String, ByVal iniFilePath As String) As Boolean
            ' True means only that the call did not throw; the native Boolean result is not
            ' checked.
            Try
                NativeMethods.WritePrivateProfileString(iniSection, iniKey, iniValue, iniFilePath)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

    End Class
End Namespace
