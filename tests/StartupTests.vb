' Class StartupTests is split so that each piece comes into the build with what it tests:
' this file (KeyForm), StartupTests.Settings.vb (clsSettings, needs clsGlobals),
' StartupTests.Licence.vb (frmStartUp's licence check and machine code).
Partial Public Class StartupTests

    <Fact>
    Public Sub KeyFormAcceptsNoKey()
        Assert.False(KeyForm.fn_CheckKey("000010671347", "K47"))
        Assert.False(KeyForm.fn_CheckKey("000010671347", ""))
    End Sub

End Class
