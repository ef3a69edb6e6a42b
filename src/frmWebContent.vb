''' <summary>
''' Hosts an embedded web browser on a fixed site and opens its online help page when the form
''' loads. Each link handler stores its target in CurrentLink and passes it to Navigate, which adds
''' a scheme and hands a Uri to the browser. The Navigating and Navigated handlers show and hide a
''' progress bar and status text around each load. Refresh first checks that CurrentLink still
''' answers before reloading. Ctrl+W closes the form through the shared shortcut interface.
''' </summary>
Public Class frmWebContent
    Implements IST3Form

    ''' <summary>
    ''' Holds the last address chosen through this form, not the page the browser ends on, because
    ''' Navigated never updates it.
    ''' </summary>
    Private _CurrentLink As String
    Public Property CurrentLink() As String
        Get
            Return _CurrentLink
        End Get
        Set(ByVal value As String)
            _CurrentLink = value
        End Set
    End Property

    Private Sub frmWebContent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.CurrentLink = "http://publisher.example/onlinehelp.php"
        Navigate(Me.CurrentLink)
    End Sub

    Private Sub WebBrowser1_Navigating(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        Try
            ProgressBar1.Visible = True
            ' The status names CurrentLink rather than e.Url, so redirects and in-page clicks
            ' still show the last chosen link.
            lblProgress.Text = String.Format("Connecting {0}, please wait...", Me.CurrentLink)
            Me.Refresh()
        Catch ex As Exception
            ProgressBar1.Visible = False
        End Try
    End Sub

    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        Try
            ProgressBar1.Visible = False
            lblProgress.Text = ""
            Me.Refresh()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Navigate(ByVal address As String)
        ' Empty or about:blank input is ignored, leaving the current page in place.
        If String.IsNullOrEmpty(address) Then Return
        If address.Equals("about:blank") Then Return
        If Not address.StartsWith("http://") And _
            Not address.StartsWith("https://") Then
            address = "http://" + address
        End If
        Try
            WebBrowser1.Navigate(New Uri(address))
        Catch e As System.UriFormatException
            Return
        End Try
    End Sub

    Public Function CheckAddress(ByVal URL As String) As Boolean
        Try
            ' GetResponse blocks the UI thread until the server answers; any exception, such as an
            ' error status or a malformed URL, yields False. The response is closed so its
            ' connection is released.
            Dim myRequest As System.Net.WebRequest = System.Net.WebRequest.Create(URL)
            Dim myResponse As System.Net.WebResponse = myRequest.GetResponse()
            myResponse.Close()
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    Private Sub LinkHome_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkHome.LinkClicked
        Try
            Me.CurrentLink = "http://publisher.example"
            Navigate(Me.CurrentLink)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub linkUpdate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkUpdate.LinkClicked
        Try
            Me.CurrentLink = "http://publisher.example/downloads.php"
            Navigate(Me.CurrentLink)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkRefresh.LinkClicked
        Try
            lblProgress.Text = String.Format("Connecting {0}, please wait...", Me.CurrentLink)
            ' An empty link or one that fails the probe falls back to the home address; the
            ' browser is then refreshed in every case, and Finally clears the status text once the
            ' probe ends.
            If String.IsNullOrEmpty(Me.CurrentLink) Then
                Me.CurrentLink = "http://publisher.example"
                Navigate(Me.CurrentLink)
            ElseIf Not CheckAddress(Me.CurrentLink) Then
                Me.CurrentLink = "http://publisher.example"
                Navigate(Me.CurrentLink)
            End If
            WebBrowser1.Refresh()
        Catch ex As Exception
        Finally
            lblProgress.Text = ""
        End Try
    End Sub

    Private Sub LinkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkHelp.LinkClicked
        Me.CurrentLink = "http://publisher.example/onlinehelp.php"
        Navigate(Me.CurrentLink)
    End Sub

    Public Function HandleShortCuts(ByVal Key As System.Windows.Forms.Shortcut, ByVal Message As String) As Boolean Implements IST3Form.HandleShortCuts
        Try

            ' Only Ctrl+W does anything, yet True is returned for every key; False comes back only
            ' when closing throws.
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

End Class
