Imports System.Reflection
Imports System.Windows.Forms

Partial Public Class ChallanTests

    ''' <summary>
    ''' Reads a property by name, public or not; a field name returns no property, and the call then
    ''' throws a NullReferenceException.
    ''' </summary>
    Friend Shared Function M(o As Object, name As String) As Object
        Return o.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(o)
    End Function

    ''' <summary>
    ''' Polls every 50 ms for up to 20 seconds; it evaluates the condition once more at the end, so
    ''' a result that arrives right at the deadline still counts.
    ''' </summary>
    Private Shared Function Wait(Condition As Func(Of Boolean)) As Boolean
        Dim Till = Now.AddSeconds(20)
        Do Until Condition() OrElse Now > Till
            Threading.Thread.Sleep(50)
        Loop
        Return Condition()
    End Function

    <Fact>
    Public Sub AnEditedAmountGivesTheChallanNewTotalAndWords()
        Using frm As New frmGAR7Challan
            ' The challan starts at 10,000 tax plus a 100 penalty, so its total is 10,100.
            frm.ShowReport(New clsChallanGAR7 With {.FinancialYear = "2014-2015", .AmountSTPayable = 10000, .AmountPenalty = 100})
            frm.Show()
            DirectCast(M(frm, "chkChallanParams"), CheckBox).Checked = True
            DirectCast(M(frm, "nudPenAmt"), NumericUpDown).Value = 1100
            ' Validation commits the edited box into the bound challan; without it, Shown would
            ' still carry the old penalty.
            frm.ValidateChildren()
            Dim Shown = DirectCast(DirectCast(M(frm, "clsChallanGAR7BindingSource"), BindingSource).Current, clsChallanGAR7)
            ' Worked: the penalty of 1,100 plus the 10,000 tax gives 11,100.
            Assert.Equal(11100.0, Shown.AmountTotal)
            Assert.Equal(clsAmountToWords.GetNumberWords(11100D), Shown.AmountWords)
            Assert.Equal(Shown.AmountWords, DirectCast(M(frm, "txtAmtWords"), TextBox).Text)
            Assert.True(DirectCast(M(frm, "txtAmtWords"), TextBox).ReadOnly)
        End Using
    End Sub

    <Fact>
    Public Sub AcesLoginFillsUserNameAndPassword()
        Dim Url = clsGlobals.CONST_ACES_LOGIN_PAGE_URL
        Dim Inputs As New List(Of KeyValuePair(Of String, String)) From {
            New KeyValuePair(Of String, String)("userName", "AAAPL1234CST001"), New KeyValuePair(Of String, String)("password", "secret")}
        Call New clsIEBrowserAutomation().Navigate(Url, Inputs, Nothing)
        Dim Filled = mshtml.HTMLDocumentClass.Filled
        ' The test waits only for the password entry and then checks userName without waiting, so
        ' userName must be filled no later than the password.
        Assert.True(Wait(Function() Filled.Contains(Url & "#password=secret")))
        Assert.Contains(Url & "#userName=AAAPL1234CST001", Filled)
    End Sub

    <Fact>
    Public Sub WithoutTheBrowserTheCallerIsToldToFallBack()
        Dim Failed As String = Nothing
        Dim Automation As New clsIEBrowserAutomation
        ' Failure is recorded as the URL and the Tag, joined by "|"; the Tag is the third argument
        ' passed to Navigate.
        AddHandler Automation.InvokationFailed, Sub(s, Url, Inputs, Tag) Failed = Url & "|" & CStr(Tag)
        SHDocVw.InternetExplorerClass.Installed = False
        Try
            Automation.Navigate(clsGlobals.CONST_ACES_ECHALLAN_PAGE_URL, New List(Of KeyValuePair(Of String, String)), "AAAPL1234CST001")
            Assert.True(Wait(Function() Failed IsNot Nothing))
        Finally
            ' Restored in Finally so that later tests still find the browser installed, even when
            ' this test fails.
            SHDocVw.InternetExplorerClass.Installed = True
        End Try
        Assert.Equal(clsGlobals.CONST_ACES_ECHALLAN_PAGE_URL & "|AAAPL1234CST001", Failed)
    End Sub
End Class
