' Class StartupTests is split so that each piece comes into the build with what it tests:
' this file (KeyForm, WMI stand-in), StartupTests.Settings.vb (clsSettings, needs clsGlobals).
Partial Public Class StartupTests

    <Fact>
    Public Sub KeyFormAcceptsNoKey()
        Assert.False(KeyForm.fn_CheckKey("000010671347", "K47"))
        Assert.False(KeyForm.fn_CheckKey("000010671347", ""))
    End Sub

    ''' <summary>The machine code must not change between starts (getCpuID's query).</summary>
    <Fact>
    Public Sub WmiGivesTheSameProcessorIdEachTime()
        Dim ids As New List(Of String)
        For i = 1 To 2
            Dim objWMIService = Interaction.GetObject("winmgmts:{impersonationLevel=impersonate}!\\.\root\cimv2")
            For Each objItem In objWMIService.ExecQuery("Select * from Win32_Processor")
                ids.Add(objItem.ProcessorId.ToString)
                Exit For
            Next
        Next
        Assert.True(ids(0).Length > 2)
        Assert.Equal(ids(0), ids(1))
    End Sub

End Class
