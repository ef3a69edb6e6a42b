''' <summary>
''' The start menu: a borderless full-screen form owned by the main window (frmParentMDI), shown
''' when the program starts without a return file and again whenever an action leaves no return
''' open. Its buttons and the list of recently opened return files call the main window.
''' </summary>
Public Class frmMenu

    Private ReadOnly Property ParentWindow() As frmParentMDI
        Get
            Return TryCast(Me.Owner, frmParentMDI)
        End Get
    End Property

    Private _DisplayPeriodStarted As Boolean
    ''' <summary>
    ''' True while the menu is on display; setting it True (after Show) fills the recent files
    ''' anew and brings the menu to the front.
    ''' </summary>
    Public Property DisplayPeriodStarted() As Boolean
        Get
            Return _DisplayPeriodStarted
        End Get
        Set(ByVal value As Boolean)
            _DisplayPeriodStarted = value
            If value Then
                lblTitle.Text = clsGlobals.PROJECT_NAME
                lblVersion.Text = String.Format("Version {0}", clsGlobals.GetVersionString())
                LoadRecentFiles()
                Me.Activate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The recent files of the settings, the newest first.
    ''' </summary>
    Private Sub LoadRecentFiles()
        lvRecentFiles.Items.Clear()
        For Each Recent As clsRecentFiles In Enumerable.Reverse(clsGlobals.MySettings.RecentFiles)
            Dim Item As New ListViewItem(New String() {Recent.Assessee, Recent.FileNameWithoutPath, Recent.FileModified.ToString("dd-MM-yyyy HH:mm"), Recent.FullFileName})
            Item.Tag = Recent.FullFileName
            lvRecentFiles.Items.Add(Item)
        Next
    End Sub

    ''' <summary>
    ''' Hides the menu while Action runs; shows it again if no return (or other tab) is open then.
    ''' </summary>
    Private Sub RunFromMenu(ByVal Action As Action)
        Dim Parent As frmParentMDI = ParentWindow
        If Parent Is Nothing Then Exit Sub
        Me.Hide()
        DisplayPeriodStarted = False
        Try
            Action()
        Finally
            If Parent.ClosableTabControl1.TabCount = 0 Then Parent.ShowMenuForm()
        End Try
    End Sub

    Private Sub btnNewReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewReturn.Click
        RunFromMenu(Sub() ParentWindow.ShowProjectDialogForm())
    End Sub

    Private Sub btnOpenReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenReturn.Click
        RunFromMenu(Sub() ParentWindow.ShowOpenProjectDialogForm())
    End Sub

    Private Sub btnClientRegistry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientRegistry.Click
        RunFromMenu(Sub() ParentWindow.ShowClientRegistryForm())
    End Sub

    Private Sub btnSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettings.Click
        RunFromMenu(Sub() ParentWindow.OptionsToolStripMenuItem.PerformClick())
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        If ParentWindow IsNot Nothing Then ParentWindow.ExitApp()
    End Sub

    ''' <summary>
    ''' A recent file already open in a tab is brought to the front; any other is opened.
    ''' </summary>
    Private Sub lvRecentFiles_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvRecentFiles.ItemActivate
        If lvRecentFiles.SelectedItems.Count = 0 Then Exit Sub
        Dim FileName As String = CStr(lvRecentFiles.SelectedItems(0).Tag)
        RunFromMenu(Sub()
                        If ParentWindow.ExistInFilesOpenedList(FileName) Then
                            ParentWindow.OpenTab(FileName)
                        Else
                            ParentWindow.OpenProjectFileWithoutProjectDialogForm(FileName)
                        End If
                    End Sub)
    End Sub

    ''' <summary>
    ''' Escape leaves the menu for the main window.
    ''' </summary>
    Private Sub frmMenu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Hide()
            DisplayPeriodStarted = False
        End If
    End Sub

End Class
