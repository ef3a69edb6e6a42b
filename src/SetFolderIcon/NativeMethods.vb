Imports System.Runtime.InteropServices
Namespace SetFolderIcon
    ''' <summary>
    ''' The empty body is bound to kernel32 at run time. SetLastError lets a caller read
    ''' Marshal.GetLastWin32Error after a False result. With CharSet.Unicode given, strings marshal as
    ''' Unicode.
    ''' </summary>
    Friend NotInheritable Class NativeMethods
        ''' <summary>Writes a string to an INI file.</summary>
        ''' <param name="lpAppName">The section name.</param>
        ''' <param name="lpKeyName">The key name.</param>
        ''' <param name="lpString">The value to write.</param>
        ''' <param name="lpFileName">The path to the INI file.</param>
        ''' <returns>True if the value got written to the file, False otherwise.</returns>
        <DllImport("kernel32.dll", SetLastError:=True, CharSet:=CharSet.Unicode, EntryPoint:="WritePrivateProfileString")> _
        Friend Shared Function WritePrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Boolean

        End Function
    End Class

End Namespace
