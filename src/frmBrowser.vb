''' <summary>
''' A WinForms browser window around the WebBrowser control wb. It can open two government portal
''' pages and fill in their form fields once they load. ShowEChallan and ShowACESLogin record the
''' operation and the values to insert, put the target URL in txtURL, and start navigation.
''' wb_DocumentCompleted then reads _Operation, FilleChallanSTC, the stored values and txtURL to
''' pick which fields to set, and afterwards overwrites txtURL with the loaded URL. Each navigation
''' button exists in two forms, a form button and a toolbar button, and both share one handler. The
''' history-change events keep the Back and Forward pairs enabled together.
''' </summary>
Public Class frmBrowser
    Implements IST3Form

#Region "Variables"
    ''' <summary>
    ''' Holds EchallanFilling, the enum's first member, until a Show method assigns it. This means
    ''' the e-payment branch of wb_DocumentCompleted is the default.
    ''' </summary>
    Private _Operation As EnmOperationName
    ''' <summary>
    ''' The assessee code that wb_DocumentCompleted writes into the page's "assesseeCode" element.
    ''' </summary>
    Private _eChallanAssesseSTC As String = ""
    ''' <summary>
    ''' One-shot flag. ShowEChallan sets it, and it is cleared only after the assessee code is
    ''' written, so later loads are not refilled.
    ''' </summary>
    Private FilleChallanSTC As Boolean
    ''' <summary>
    ''' User name and password for the login page. Only the AcesLogging branch reads them, on every
    ''' completed load that matches the login URL.
    ''' </summary>
    Private AcesLogArgs As AcesLogEventArgs
#End Region

    ''' <summary>
    ''' Returns False only if setup throws, and shows the error only under a debugger. href goes
    ''' into txtURL because wb_DocumentCompleted checks txtURL, not the loaded URL, for the
    ''' e-payment page.
    ''' </summary>
    Friend Function ShowEChallan(ByVal STC As String, Optional ByVal href As String = "https://cbec-easiest.gov.in/EST/InputPageForEPaymentServlet") As Boolean
        Try
            _Operation = EnmOperationName.EchallanFilling
            ProgressBar1.Visible = True
            txtURL.Text = href
            wb.Navigate(href)
            _eChallanAssesseSTC = STC
            FilleChallanSTC = True
            Return True
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("EChallan: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Unlike ShowEChallan, this leaves FilleChallanSTC alone. A pending e-payment fill stays
    ''' dormant, because _Operation no longer selects the Case Else branch.
    ''' </summary>
    Friend Function ShowACESLogin(ByVal e As AcesLogEventArgs, Optional ByVal href As String = "https://www.aces.gov.in/STASE/switch.do?prefix=/ui/jsp/common&page=/loginpage.do") As Boolean
        Try
            _Operation = EnmOperationName.AcesLogging
            ProgressBar1.Visible = True
            txtURL.Text = href
            wb.Navigate(href)
            AcesLogArgs = e
            Return True
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("ACESLogin: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns Nothing if reading Document throws. The callers in wb_DocumentCompleted dereference
    ''' the result directly, so any failure lands in that handler's inner Catch.
    ''' </summary>
    Private Function GetCurrentWebDoc() As HtmlDocument
        Try
            Return wb.Document
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Plain navigation that leaves _Operation and the pending fill values unchanged. Later loads
    ''' can therefore still trigger autofill.
    ''' </summary>
    Friend Function NavigateToPage(ByVal href As String) As Boolean
        Try
            wb.Navigate(href)
            Return True
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("Navigate(): " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Only Ctrl+W acts, by closing the form. Any other key also returns True. False comes only
    ''' when Close throws, and that error is shown even without a debugger.
    ''' </summary>
    Public Function HandleShortCuts(ByVal Key As Shortcut, ByVal Message As String) As Boolean Implements IST3Form.HandleShortCuts
        Try
            Select Case Key
                Case Shortcut.CtrlW
                    Me.Close()
            End Select
            Return True
        Catch ex As Exception
            MessageBox.Show("Key Handle " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Suppressing script errors keeps page script faults from raising dialogs inside the embedded
    ''' browser.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.wb.ScriptErrorsSuppressed = True
        addBinding()
    End Sub
    Private BSource As BindingSource
    ''' <summary>
    ''' Creates a BindingSource over wb and keeps it in BSource. Nothing else in this class reads
    ''' BSource.
    ''' </summary>
    Private Function addBinding() As Boolean
        Try
            BSource = New BindingSource
            BSource.DataSource = wb

            Return True
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show(" addBinding: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Copies wb.CanGoBack to the toolbar button first, then mirrors it to the form button, so both
    ''' stay in step.
    ''' </summary>
    Private Sub wb_CanGoBackChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles wb.CanGoBackChanged
        Try
            tsbtnBack.Enabled = wb.CanGoBack
            btnBack.Enabled = tsbtnBack.Enabled
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("wb_CanGoBackChanged : " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub wb_CanGoForwardChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles wb.CanGoForwardChanged
        Try
            tsbtnNext.Enabled = wb.CanGoForward
            btnForward.Enabled = tsbtnNext.Enabled
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("wb_CanGoForwardChanged: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Both this handler and wb_StatusTextChanged write LabelMessage, so the label shows whichever
    ''' event fired last.
    ''' </summary>
    Private Sub wb_DocumentTitleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles wb.DocumentTitleChanged
        Try
            LabelMessage.Text = Me.wb.DocumentTitle
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("DocumentTitleChanged: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub wb_StatusTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles wb.StatusTextChanged
        Try
            LabelMessage.Text = wb.StatusText
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("StatusTextChanged: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click, tsbtnBack.Click
        Try
            wb.GoBack()
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("GoBack(): " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click, tsbtnNext.Click
        Try
            wb.GoForward()
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("GoForward(): " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHome.Click, tsbtnHome.Click
        Try
            wb.GoHome()
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("GoHome(): " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Navigates to whatever text is in txtURL without checking it. NavigateToPage catches any
    ''' error.
    ''' </summary>
    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click, tsbtnGo.Click
        NavigateToPage(txtURL.Text)
    End Sub
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click, tsbtnStop.Click
        Try
            wb.Stop()
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("Stop(): " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReload.Click, tsbtnRefresh.Click
        Try
            wb.Refresh()
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("Refresh(): " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Runs for every finished load, including later user navigation. The autofill branch is picked
    ''' from _Operation, the loaded URL and the text in txtURL. If a lookup or fill throws, the inner
    ''' Catch reports it, and Finally still hides the progress bar and updates txtURL.
    ''' </summary>
    Private Sub wb_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wb.DocumentCompleted
        Try
            Try
                Select Case _Operation
                    Case EnmOperationName.AcesLogging
                        If e.Url.ToString.ToLower.Contains("https://www.aces.gov.in") AndAlso _
                            e.Url.ToString.ToLower.Contains("loginpage.do") Then
                            ' GetElementById returns Nothing when no element has that id. The
                            ' assignment then throws, and the inner Catch reports it, so a missing
                            ' field skips the rest of this branch.
                            GetCurrentWebDoc.GetElementById("userName").InnerText = AcesLogArgs.UName
                            GetCurrentWebDoc.GetElementById("password").InnerText = AcesLogArgs.PWD
                        End If
                    ' Covers EchallanFilling, which is also the value _Operation has before any
                    ' Show method runs.
                    Case Else
                        If FilleChallanSTC Then
                            ' This check is case-sensitive, unlike the ACES check. It tests
                            ' txtURL, which still holds the href from ShowEChallan until the
                            ' Finally block below overwrites it.
                            If txtURL.Text.Contains("https://cbec-easiest.gov.in/EST/InputPageForEPaymentServlet") Then
                                GetCurrentWebDoc.GetElementById("assesseeCode").InnerText = _eChallanAssesseSTC
                                ' Runs only after a successful write. If the element is missing,
                                ' the flag stays True, and the next completed load retries while
                                ' txtURL still contains that address.
                                FilleChallanSTC = False
                            End If
                        End If
                End Select
            Catch ex As Exception
                If Debugger.IsAttached Then MessageBox.Show("Src: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        Finally
            ProgressBar1.Visible = False
            ' Must stay after the Select. The e-payment check above reads the href that
            ' ShowEChallan put in txtURL, and this line then replaces it with the loaded
            ' URL.
            txtURL.Text = e.Url.ToString
        End Try

    End Sub
    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if wired up elsewhere.
    ''' </summary>
    Private Sub btnDortaZa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            NavigateToPage("http://www.publisher.example")
        Catch ex As Exception
            If (Debugger.IsAttached) Then MessageBox.Show("Nav to Dortaza: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the bar when each navigation starts. The Finally block in wb_DocumentCompleted hides
    ''' it again.
    ''' </summary>
    Private Sub wb_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles wb.Navigating
        Try
            ProgressBar1.Visible = True
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Enter is acted on at key release, sending the typed text through NavigateToPage just like
    ''' the Go buttons.
    ''' </summary>
    Private Sub txtURL_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtURL.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then NavigateToPage(txtURL.Text)
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("`: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Leaves e.Cancel unset, so the control's default new-window behaviour applies.
    ''' </summary>
    Private Sub wb_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles wb.NewWindow

    End Sub
    ''' <summary>
    ''' Selects the autofill branch in wb_DocumentCompleted. AcesLogging has its own Case, and
    ''' everything else falls to Case Else.
    ''' </summary>
    Private Enum EnmOperationName
        EchallanFilling
        AcesLogging
    End Enum
End Class
