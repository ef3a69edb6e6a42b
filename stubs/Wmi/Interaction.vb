' Stand-in for the WMI host. On Windows, Interaction.GetObject("winmgmts:...") binds the WMI
' service through COM; under Mono that moniker fails ("Cannot create ActiveX component").
' This type sits in the global namespace, so the program's unqualified "Interaction" finds it
' before the imported Microsoft.VisualBasic.Interaction. A "winmgmts:" path gets a small service
' that answers "Select * from Win32_Processor" with this machine's processor: ProcessorId is
' built from /proc/cpuinfo as WMI builds it from CPUID (feature bits EDX, then signature EAX, in
' hex), else from /etc/machine-id. Every other path goes on to Microsoft.VisualBasic.
Imports System.Collections.Generic
Imports System.IO

Public NotInheritable Class Interaction

    Public Shared Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
        If PathName IsNot Nothing AndAlso PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then
            Return New WmiStandIn.SWbemServices()
        End If
        Return Microsoft.VisualBasic.Interaction.GetObject(PathName, [Class])
    End Function

End Class

Namespace WmiStandIn

    Public Class SWbemServices

        ''' <summary>Answers only queries on Win32_Processor.</summary>
        Public Function ExecQuery(ByVal strQuery As String) As Object
            If strQuery Is Nothing OrElse Not strQuery.Trim().EndsWith("from Win32_Processor", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("WMI stand-in: only ""Select * from Win32_Processor"" is answered.")
            End If
            Return New List(Of Object) From {New Win32_Processor()}
        End Function

    End Class

    Public Class Win32_Processor

        ' CPUID leaf 1 EDX bits in order; "" marks a reserved bit.
        Private Shared ReadOnly EdxFlags As String() = {"fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep",
            "mtrr", "pge", "mca", "cmov", "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss", "ht", "tm", "ia64", "pbe"}

        Public ReadOnly Property ProcessorId As String
            Get
                Dim info As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                If File.Exists("/proc/cpuinfo") Then
                    For Each line In File.ReadAllLines("/proc/cpuinfo")
                        If line.Trim() = "" Then Exit For ' first processor only
                        Dim i = line.IndexOf(":"c)
                        If i > 0 Then info(line.Substring(0, i).Trim()) = line.Substring(i + 1).Trim()
                    Next
                End If
                If info.ContainsKey("cpu family") AndAlso info.ContainsKey("model") AndAlso info.ContainsKey("stepping") AndAlso info.ContainsKey("flags") Then
                    Dim family = CInt(info("cpu family")), model = CInt(info("model")), stepping = CInt(info("stepping"))
                    Dim eax As UInteger = CUInt(stepping And &HF) Or CUInt((model And &HF) << 4) Or CUInt(Math.Min(family, 15) << 8) Or CUInt((model >> 4) << 16)
                    If family > 15 Then eax = eax Or CUInt((family - 15) << 20)
                    Dim flags As New HashSet(Of String)(info("flags").Split(" "c))
                    Dim edx As UInteger = 0
                    For bit = 0 To 31
                        If EdxFlags(bit) <> "" AndAlso flags.Contains(EdxFlags(bit)) Then edx = edx Or (1UI << bit)
                    Next
                    Return edx.ToString("X8") & eax.ToString("X8")
                End If
                If File.Exists("/etc/machine-id") Then
                    Dim id = File.ReadAllText("/etc/machine-id").Trim().ToUpperInvariant()
                    Return If(id.Length > 16, id.Substring(0, 16), id)
                End If
                Return ""
            End Get
        End Property

    End Class

End Namespace
