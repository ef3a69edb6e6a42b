Imports System.Reflection
Imports System.Windows.Forms

' frmBrowser comes into the build with AcesLogEventArgs (frmST3Return.SyncDelegatesEnums.vb).
Partial Public Class ChallanTests

    <Fact>
    Public Sub BrowserTabOpensTheAcesLoginWithoutAnEngine()
        Using frm As New frmBrowser
            ' AcesLogEventArgs is created by reflection from frmBrowser's assembly; its three
            ' strings go to the type's constructor.
            Dim Args = Activator.CreateInstance(GetType(frmBrowser).Assembly.GetType("EvsaTia.AcesLogEventArgs"), "1", "SAMPLE ASSESSEE", "AAAPL1234CST001")
            Dim Show = GetType(frmBrowser).GetMethod("ShowACESLogin", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' ShowACESLogin is private and returns whether it opened the login page; it is called
            ' before the form is shown.
            Assert.True(CBool(Show.Invoke(frm, {Args, clsGlobals.CONST_ACES_LOGIN_PAGE_URL})))
            frm.Show()
            ' DoEvents lets the pending show messages run before Visible is checked.
            Application.DoEvents()
            Assert.True(frm.Visible)
        End Using
    End Sub
End Class
