' Runs the main window, which shows each opened return, browser page, web content page and GAR-7
' challan as a borderless, non-top-level form docked inside its own page of ClosableTabControl1.
' Opening a return goes from a project dialog, the command line or a GAR-7 challan into
' ShowST3ReturnForm. That method confirms the constitution, builds the tab, records the form in
' TabbedForms under the tab's Handle and registers the file in the shared FilesOpenedList, which
' also refreshes and saves the recent-files settings. Both close paths remove that same handle
' from FilesOpenedList and TabbedForms. Login and e-challan requests go to EBrowserAutomation
' first, and its InvokationFailed event falls back to an in-tab browser opened on the UI thread.
' The menu, project and client dialogs are created on first use and reused until disposed.
Imports System.IO
Imports EvsaTia.clsGlobals
Imports EvsaTia.clsReturn


Public Class frmParentMDI


    ''' <summary>
    ''' Shared list linking each opened return file to the Handle of the TabPage hosting it (TabID),
    ''' so lookups by file name and by tab both go through this list. Being Shared, it is one list
    ''' for every instance of the form, and BindingList raises change notifications for any control
    ''' bound to it.
    ''' </summary>
    Public Shared Property FilesOpenedList() As New System.ComponentModel.BindingList(Of clsProjectFileInfo)

    ''' <summary>
    ''' Created in the constructor before any dialog is built. Its AssesseeData feeds the project
    ''' and client dialogs, and its "Tbl_Register" table supplies the stored credential strings.
    ''' </summary>
    Private DatabaseSource As clsST3Data


    ''' <summary>
    ''' Records a newly opened return against its tab, then rebuilds the recent-files setting.
    ''' Returns False, after a message, only when creating or adding the list entry fails; errors in
    ''' the recent-files part are swallowed, so the file still counts as opened.
    ''' </summary>
    Public Shared Function AddToFilesOpenedList(ByVal RetObj As clsReturn, ByVal _Tab As TabPage) As Boolean


        Try
            ' The tab's Handle becomes TabID, the key that RemoveFromFilesOpenedList, OpenTab and
            ' ExistInFilesOpenedList match against later.
            Dim prjFileInfo As New clsProjectFileInfo(RetObj.ReturnFileName, _Tab.Handle, RetObj.AssesseeName)

            FilesOpenedList.Add(prjFileInfo)

            Try

                ' Entries to drop are collected first and removed after the loop, because removing
                ' from RecentFiles while enumerating it would break the enumeration.
                Dim RecentList As New List(Of clsRecentFiles)
                Dim RecentObj1 As clsRecentFiles
                For Each RecentObj In clsGlobals.MySettings.RecentFiles

                    ' An existing entry for the same file is dropped so that the file is re-added
                    ' once at the end with fresh data, leaving one entry per full file name.
                    If RecentObj.FullFileName = prjFileInfo.FullFileName Then
                        RecentList.Add(RecentObj)
                    ElseIf (My.Computer.FileSystem.FileExists(RecentObj.FullFileName) = False) Then
                        RecentList.Add(RecentObj)
                    Else
                        ' Every entry that survives has its creation and last-write times
                        ' refreshed from disk on each open.
                        RecentObj.FileCreated = IO.File.GetCreationTime(RecentObj.FullFileName)
                        RecentObj.FileModified = IO.File.GetLastWriteTime(RecentObj.FullFileName)
                    End If
                Next
                For Each RecentObj In RecentList
                    clsGlobals.MySettings.RecentFiles.Remove(RecentObj)
                Next

                ' Appended after pruning, so the file just opened is always the last entry in
                ' RecentFiles.
                RecentObj1 = New clsRecentFiles(prjFileInfo.FullFileName, prjFileInfo.NameWithoutPath, prjFileInfo.AssesseeName)
                RecentObj1.FileCreated = IO.File.GetCreationTime(prjFileInfo.FullFileName)
                RecentObj1.FileModified = IO.File.GetLastWriteTime(prjFileInfo.FullFileName)
                clsGlobals.MySettings.RecentFiles.Add(RecentObj1)

                ' Settings are written to storage on every open; any exception here is caught and
                ' ignored.
                clsGlobals.MySettings.Save()
            Catch ex As Exception

            End Try
            Return True
        Catch ex As Exception
            MessageBox.Show("Add File Opened List " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Renames the first FilesOpenedList entry whose full name equals OldFileName, adds a
    ''' recent-files entry under the new name and saves settings. If no entry matches, the loop ends
    ''' and the function returns the Boolean default, False, without showing a message.
    ''' </summary>
    Public Shared Function ChangeFileNameInFilesOpenedList(ByVal OldFileName As String, ByVal NewFileName As String) As Boolean
        Try
            For Each iteratePrjFile In FilesOpenedList
                If iteratePrjFile.FullFileName = OldFileName Then
                    iteratePrjFile.FullFileName = NewFileName
                    ' The new recent entry gets the entry's updated FullFileName; the loop returns
                    ' right after, so any later entry with the same old name keeps it.
                    clsGlobals.MySettings.RecentFiles.Add(New clsRecentFiles(iteratePrjFile.FullFileName, iteratePrjFile.NameWithoutPath, iteratePrjFile.AssesseeName))
                    clsGlobals.MySettings.Save()
                    Return True
                End If
            Next
        Catch ex As Exception
            MessageBox.Show("Add File Opened List " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Removes every FilesOpenedList entry whose TabID equals this tab's Handle. Matches are
    ''' gathered first and removed in a second pass, because removing during enumeration would fail.
    ''' Returns True even when nothing matched.
    ''' </summary>
    Public Shared Function RemoveFromFilesOpenedList(ByVal _Tab As TabPage) As Boolean
        Try
            Dim lst As New List(Of clsProjectFileInfo)
            For Each iteratePrjFile In FilesOpenedList
                If iteratePrjFile.TabID = _Tab.Handle Then
                    lst.Add(iteratePrjFile)
                End If

            Next
            ' Errors while removing are ignored, so tab closing continues even if the list cannot
            ' be updated.
            Try
                For Each iteratePrjFile In lst
                    FilesOpenedList.Remove(iteratePrjFile)
                Next
            Catch ex As Exception

            End Try

            Return True
        Catch ex As Exception
            MessageBox.Show("Remove File Opened List " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' True only when the file is listed and a tab with the recorded handle still exists in
    ''' ClosableTabControl1, so a stale entry whose tab is gone does not count as open.
    ''' </summary>
    Public Function ExistInFilesOpenedList(ByVal File As String) As Boolean
        Try
            Dim bool As Boolean
            bool = False
            For Each iteratePrjFile In FilesOpenedList
                If iteratePrjFile.FullFileName = File Then
                    For Each iterateTabPages As TabPage In ClosableTabControl1.TabPages
                        If iterateTabPages.Handle = iteratePrjFile.TabID Then
                            bool = True
                            Return True
                        End If
                    Next

                End If
            Next
            Return False
        Catch ex As Exception

            MessageBox.Show("In File Opened List " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Selects the tab whose window handle equals Handle; returns False when no page has it.
    ''' </summary>
    Public Function OpenTab(ByVal Handle As IntPtr) As Boolean
        Try
            For Each iterateTabPage As TabPage In ClosableTabControl1.TabPages
                If iterateTabPage.Handle = Handle Then

                    ClosableTabControl1.SelectedTab = iterateTabPage
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception

            MessageBox.Show("OpenTab " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Same search as ExistInFilesOpenedList, but it also brings the matching tab to the front.
    ''' Callers use it to avoid opening one return twice: a True result means the existing tab was
    ''' selected. A Nothing or empty name returns False at once.
    ''' </summary>
    Public Function OpenTab(ByVal File As String) As Boolean
        Try
            If (File Is Nothing OrElse String.IsNullOrEmpty(File)) = True Then Return False
            For Each iteratePrjFile In FilesOpenedList
                If iteratePrjFile.FullFileName = File Then
                    For Each iterateTabPages As TabPage In ClosableTabControl1.TabPages
                        If iterateTabPages.Handle = iteratePrjFile.TabID Then

                            ClosableTabControl1.SelectedTab = iterateTabPages
                            Return True
                        End If
                    Next

                End If
            Next
            Return False
        Catch ex As Exception

            MessageBox.Show("OpenTab File " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Shared backing field for IsAssesseeRegisterChanged; it starts as True.
    ''' </summary>
    Private Shared m_AssesseeRegisterChanged As Boolean = True

    Public Shared Property IsAssesseeRegisterChanged() As Boolean
        Get
            Return m_AssesseeRegisterChanged
        End Get
        Set(ByVal value As Boolean)
            m_AssesseeRegisterChanged = value
        End Set
    End Property


    ''' <summary>
    ''' Asks before ending the application. With returns open, Yes saves them all and exits, No
    ''' exits without saving, and Cancel keeps the app running. With nothing open, only Yes exits,
    ''' and Cancel (Button3) is the default button. The Boolean tells MDI_FormClosing whether to let
    ''' the close go ahead.
    ''' </summary>
    Friend Function ExitApp() As Boolean
        Dim sText As String = String.Format("Are you sure to exit Application ?")
        Dim RetVal As DialogResult
        If FilesOpenedList.Count > 0 Then
            sText = String.Format("Do you want to save return(s) before exiting ?")
            RetVal = MessageBox.Show(sText, "Exit", MessageBoxButtons.YesNoCancel)
            If RetVal = Windows.Forms.DialogResult.Yes Then
                SaveAllReturns()
                For Count1 = 0 To 20
                Next
            End If
            If RetVal <> DialogResult.Cancel Then
                ' ExitThread ends this thread's message loop and closes its forms, so returning
                ' True lets the pending close proceed.
                System.Windows.Forms.Application.ExitThread()
                Return True
            Else
                Return False
            End If

        Else
            If MessageBox.Show(sText, "Sure ?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) = DialogResult.Yes Then
                System.Windows.Forms.Application.ExitThread()
                Return True
            Else
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' Some handlers are wired here with AddHandler, others through Handles clauses further down.
    ''' DatabaseSource must exist before ProjectDialogForm or ClientRegistryForm is first read,
    ''' because both pass DatabaseSource.AssesseeData to their constructors.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        AddHandler Load, AddressOf MDI_Load
        AddHandler FormClosing, AddressOf MDI_FormClosing
        AddHandler Shown, AddressOf MDI_Shown
        AddHandler Resize, AddressOf MDI_Resize
        AddHandler ExitToolStripMenuItem.Click, AddressOf ExitToolsStripMenuItem_Click
        AddHandler NewToolStripMenuItem.Click, AddressOf NewToolStripButtonAndMenu_Click
        AddHandler NewToolStripButton.Click, AddressOf NewToolStripButtonAndMenu_Click
        AddHandler SaveToolStripButton.Click, AddressOf SaveToolStripButtonAndMenu_Click
        AddHandler SaveToolStripMenuItem.Click, AddressOf SaveToolStripButtonAndMenu_Click
        AddHandler SaveAsToolStripMenuItem.Click, AddressOf SaveAsToolStripMenuItem_Click
        AddHandler OpenToolStripMenuItem.Click, AddressOf OpenToolStripButtonAndMenu_Click
        AddHandler OpenToolStripButton.Click, AddressOf OpenToolStripButtonAndMenu_Click
        AddHandler OptionsToolStripMenuItem.Click, AddressOf OptionsToolStripMenuItem_Click

        DatabaseSource = New clsST3Data
        ChildsMenuToolStripMenuItem.Visible = False

    End Sub
    ''' <summary>
    ''' Fills the screen's working area, the desktop minus docked bars such as the taskbar.
    ''' </summary>
    Private Sub MDI_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        With Me
            .Location = My.Computer.Screen.WorkingArea.Location
            .Size = My.Computer.Screen.WorkingArea.Size
        End With

    End Sub

    ''' <summary>
    ''' Cached menu window; MenuForm builds a new one when this is Nothing or disposed.
    ''' </summary>
    Private _MenuForm As frmMenu

    ''' <summary>
    ''' Every read re-applies the working-area size, location and borderless style, even to an
    ''' existing instance. Owner is set only when a new form is created.
    ''' </summary>
    Private ReadOnly Property MenuForm() As frmMenu
        Get
            If _MenuForm IsNot Nothing AndAlso _MenuForm.IsDisposed = False Then
                With _MenuForm
                    .Size = My.Computer.Screen.WorkingArea.Size
                    .Location = My.Computer.Screen.WorkingArea.Location
                    .FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    .StartPosition = FormStartPosition.CenterScreen

                End With
            Else
                _MenuForm = New frmMenu
                With _MenuForm
                    .Size = My.Computer.Screen.WorkingArea.Size
                    .Location = My.Computer.Screen.WorkingArea.Location
                    .FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    .StartPosition = FormStartPosition.CenterScreen
                    .Owner = Me
                End With

            End If
            Return _MenuForm
        End Get
    End Property

    ''' <summary>
    ''' Reads MenuForm twice; both reads return the same cached instance unless it is disposed in
    ''' between. DisplayPeriodStarted is set after the form is shown.
    ''' </summary>
    Friend Sub ShowMenuForm()
        MenuForm.Show()
        MenuForm.DisplayPeriodStarted = True
    End Sub

    ''' <summary>
    ''' Cached project dialog, reused while it is not disposed, so its ReturnObject and field values
    ''' carry over between calls.
    ''' </summary>
    Private _ProjectDialogForm As frmProjectDialog

    ''' <summary>
    ''' An existing dialog only has its start position reset; a new one is built over
    ''' DatabaseSource.AssesseeData and owned by this form.
    ''' </summary>
    Private ReadOnly Property ProjectDialogForm() As frmProjectDialog
        Get
            If _ProjectDialogForm IsNot Nothing AndAlso _ProjectDialogForm.IsDisposed = False Then
                With _ProjectDialogForm

                    .StartPosition = FormStartPosition.CenterScreen

                End With
            Else
                _ProjectDialogForm = New frmProjectDialog(DatabaseSource.AssesseeData)
                With _ProjectDialogForm
                    .Owner = Me
                End With
            End If
            Return _ProjectDialogForm
        End Get
    End Property

    ''' <summary>
    ''' Offers both the new and open pages, starting in the configured DataFileLocation. On OK, the
    ''' ReturnObject the dialog produced is opened in a new tab.
    ''' </summary>
    Friend Sub ShowProjectDialogForm()
        ProjectDialogForm.PageToShow = enmShowNewOpenPage.Both
        ProjectDialogForm.txtDirectory.Text = clsGlobals.MySettings.XmlSettings.DataFileLocation
        Dim RetVal As DialogResult = ProjectDialogForm.ShowDialog()
        If RetVal = Windows.Forms.DialogResult.OK Then
            ShowST3ReturnForm(ProjectDialogForm.ReturnObject)
        End If

    End Sub
    ''' <summary>
    ''' Like ShowProjectDialogForm, but shows only the page for creating a return.
    ''' </summary>
    Friend Sub ShowNewProjectDialogForm()
        ProjectDialogForm.PageToShow = enmShowNewOpenPage.NewOnly
        ProjectDialogForm.txtDirectory.Text = clsGlobals.MySettings.XmlSettings.DataFileLocation
        Dim RetVal As DialogResult = ProjectDialogForm.ShowDialog()
        If RetVal = Windows.Forms.DialogResult.OK Then
            ShowST3ReturnForm(ProjectDialogForm.ReturnObject)
        End If

    End Sub
    ''' <summary>
    ''' Shows only the open page and does not preset txtDirectory, so the dialog keeps whatever
    ''' directory it last held.
    ''' </summary>
    Friend Sub ShowOpenProjectDialogForm()
        ProjectDialogForm.PageToShow = enmShowNewOpenPage.OpenOnly
        Dim RetVal As DialogResult = ProjectDialogForm.ShowDialog()
        If RetVal = Windows.Forms.DialogResult.OK Then
            ShowST3ReturnForm(ProjectDialogForm.ReturnObject)
        End If

    End Sub
    ''' <summary>
    ''' Uses the project dialog's validation without showing the dialog. ErrorString is ByRef and
    ''' receives the validation message. A tab is created only when validation and loading succeed.
    ''' </summary>
    Friend Sub OpenProjectFileWithoutProjectDialogForm(ByVal FileName As String, Optional ByRef ErrorString As String = "", Optional ByVal ShowErrorMessage As Boolean = True)

        If ProjectDialogForm.ValidateAndOpenReturnFile(FileName, ErrorString, ShowErrorMessage) = True Then
            ShowST3ReturnForm(ProjectDialogForm.ReturnObject)
        End If

    End Sub
    ''' <summary>
    ''' Opens the first command-line argument, as passed when the app is started through an
    ''' associated file. An already open file just has its tab selected. Returns True whenever an
    ''' argument exists, even if opening fails, so MDI_Shown then skips the menu form.
    ''' </summary>
    Public Function OpenAssociatFileOnDoubleClidk() As Boolean
        Try

            If My.Application.CommandLineArgs.Count > 0 Then
                If OpenTab(My.Application.CommandLineArgs(0)) = False Then
                    OpenProjectFileWithoutProjectDialogForm(My.Application.CommandLineArgs(0))
                End If
                Return True
            End If
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Counts running processes that share this process's name; more than one means another
    ''' instance is running. In that case it calls Application.Exit and returns True. Errors return
    ''' False.
    ''' </summary>
    Public Function CheckForExistingInstance() As Boolean
        Try
            'check if it is already running
            If System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName).Length > 1 Then
                Application.Exit()

                Dim app As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName)(0)

                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Cached client registry dialog, built over DatabaseSource.AssesseeData and reused while it is
    ''' not disposed.
    ''' </summary>
    Private _ClientRegistryForm As frmClients

    ''' <summary>
    ''' Both the existing and the new instance are resized to the working area on every read.
    ''' </summary>
    Private ReadOnly Property ClientRegistryForm() As frmClients
        Get
            If _ClientRegistryForm IsNot Nothing AndAlso _ClientRegistryForm.IsDisposed = False Then
                With _ClientRegistryForm
                    .Size = My.Computer.Screen.WorkingArea.Size
                    .StartPosition = FormStartPosition.CenterScreen

                End With

            Else
                _ClientRegistryForm = New frmClients(DatabaseSource.AssesseeData)
                With _ClientRegistryForm
                    .Owner = Me
                    .Size = My.Computer.Screen.WorkingArea.Size
                    .StartPosition = FormStartPosition.CenterScreen

                End With
            End If


            Return _ClientRegistryForm
        End Get
    End Property

    ''' <summary>
    ''' Shows the client registry modally.
    ''' </summary>
    Friend Sub ShowClientRegistryForm()
        Dim RetVal As DialogResult = ClientRegistryForm.ShowDialog
        If RetVal = Windows.Forms.DialogResult.OK Then
        End If

    End Sub

    ''' <summary>
    ''' Keeps a single web content tab. A page whose first control is a frmWebContent is selected
    ''' and the method returns; otherwise a new page is built. A page with no controls makes
    ''' Controls(0) throw, which ends in the error message below.
    ''' </summary>
    Friend Sub ShowWebContentForm()
        Dim frmWebForm As frmWebContent
        Try
            Try
                For Each iterateTabPage As TabPage In ClosableTabControl1.TabPages
                    If iterateTabPage IsNot Nothing AndAlso _
                        iterateTabPage.Controls(0) IsNot Nothing Then

                        frmWebForm = TryCast(iterateTabPage.Controls(0), frmWebContent)
                        If frmWebForm IsNot Nothing Then
                            ClosableTabControl1.SelectedTab = iterateTabPage
                            Exit Sub
                        End If

                    End If
                Next
                ' The same hosting steps are used for every tabbed form here: no border, Normal
                ' state, TopLevel off and Fill docking, so the form fills its page.
                frmWebForm = New frmWebContent
                With frmWebForm
                    .FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    If .WindowState <> FormWindowState.Normal Then
                        .WindowState = FormWindowState.Normal
                    End If
                    ' A non-top-level form can be placed inside a TabPage's Controls (a form with
                    ' an MdiParent cannot, under Mono).
                    .TopLevel = False
                    .Dock = DockStyle.Fill
                    ' As with every tab this form creates, five trailing spaces are added to the
                    ' caption.
                    Dim tbpage = New  _
                            TabPage("Content" & Space(5))
                    tbpage.Controls.Add(frmWebForm)

                    ClosableTabControl1.TabPages.Add(tbpage)
                    ClosableTabControl1.SelectedTab = tbpage
                    tbpage.Refresh()


                End With

                ' Shown only after it has been docked and its page selected, so it appears inside
                ' the tab.
                frmWebForm.Show()
            Catch ex As Exception
                Throw ex
            Finally
            End Try
        Catch ex As Exception
            MessageBox.Show("Show Web Form " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Maps a tab's window handle to the return form it hosts. Only frmST3Return pages are stored,
    ''' so close prompts and selection notices apply to them alone. Entries are added in
    ''' ShowST3ReturnForm and removed by the two close handlers.
    ''' </summary>
    Private _TabbedForms As New Dictionary(Of IntPtr, frmST3Return)

    Private ReadOnly Property TabbedForms() As Dictionary(Of IntPtr, frmST3Return)
        Get
            Return _TabbedForms
        End Get
    End Property

    ''' <summary>
    ''' Raised before a tab closes, with the TabPage as sender. The hosted return form's
    ''' ExitForm(True) decides the outcome: False sets e.Cancel and the tab stays. On close,
    ''' handlers are detached and the handle is removed from FilesOpenedList and TabbedForms. Pages
    ''' that are not in TabbedForms close with no prompt.
    ''' </summary>
    Private Sub ClosableTabControl1_CloseButtonClick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ClosableTabControl1.CloseButtonClick
        Dim tbp As TabPage = TryCast(sender, TabPage)

        Try
            If tbp IsNot Nothing AndAlso TabbedForms.ContainsKey(tbp.Handle) Then
                Dim frm As frmST3Return = TabbedForms.Item(tbp.Handle)
                If frm IsNot Nothing Then
                    e.Cancel = Not frm.ExitForm(True)
                    If e.Cancel = False Then

                        RemoveHandler frm.ShowGARForm, AddressOf st3frm_ShowGARForm_EventHandler
                        RemoveHandler frm.FormClosed, AddressOf frmST3Return_FormClosed_EventHandler

                        RemoveFromFilesOpenedList(tbp)
                        TabbedForms.Remove(tbp.Handle)
                    End If

                End If
            End If
        Catch ex As Exception
            MessageBox.Show("TabCloseClick " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation if One Person company or not
    ''' </summary>
    ''' <returns>Returns true if either the year is not applicable or the person has confirmed, else returns false</returns>
    Private Function ConfirmAssesseeConstitution(ByVal ObjReturn As clsReturn) As Boolean
        ' Clears the status label so it shows only backup errors from this run.
        Try
            tspslError.Text = ""
            Using frm As New DialogOnePersonCompany With {.Owner = Me}
                With frm
                    ' Only the "Proprietorship/Individual" constitution is asked about; any other
                    ' gets NOTONEPERSON. For it, only "2016-2017" and "2017-2018" prompt, and any
                    ' other year is stored as YEARNOTAPPLICABLE. In those years the dialog appears
                    ' only when the state is UNCHECKED or YEARNOTAPPLICABLE, so an answered state
                    ' returns True with no prompt. Example: individual, "2017-2018", UNCHECKED
                    ' shows the dialog; individual, "2015-2016" just becomes YEARNOTAPPLICABLE.
                    If ObjReturn.Constitution = "Proprietorship/Individual" Then
                        Select Case ObjReturn.FinancialYear
                            Case "2016-2017", "2017-2018"
                                If (ObjReturn.OnePersonCompanyCheckState = clsReturn.enmOnePersonCompanyCheck.UNCHECKED OrElse ObjReturn.OnePersonCompanyCheckState = clsReturn.enmOnePersonCompanyCheck.YEARNOTAPPLICABLE) Then
                                    ' The dialog's info object is filled from the return, then
                                    ' Reset before showing.
                                    With .OnePersionInfo
                                        .Constitution = ObjReturn.Constitution
                                        .FinancialYear = ObjReturn.FinancialYear
                                        .AssesseeName = ObjReturn.AssesseeName
                                        .Reset()
                                    End With

                                    Dim RetVal As DialogResult = .ShowDialog(Me)
                                    If RetVal = Windows.Forms.DialogResult.OK Then

                                        ' Backups are made only when the answer differs from the
                                        ' state stored on the return.
                                        If ObjReturn.OnePersonCompanyCheckState <> .OnePersionInfo.OnePersonCompanyCheckState Then

                                            Try
                                                Try

                                                    Dim AppDataDirectory As String
                                                    Dim BackUpCopy As String = ""
                                                    Dim BackUpDirectory As String = ""

                                                    Dim FileNumber As Integer = 0


                                                    ' The first backup goes to the configured backup
                                                    ' directory under the file's own name. While that
                                                    ' name is taken, candidates become "BackUpCopy#1 on
                                                    ' yyyy-MM-dd of name", then #2, and so on, with
                                                    ' today's date. After 100000 tries the loop stops,
                                                    ' and Copy with overwrite True replaces the last
                                                    ' candidate.
                                                    BackUpCopy = Path.GetFileName(ObjReturn.ReturnFileName)
                                                    BackUpDirectory = Path.Combine(clsGlobals.MySettings.BackupRestoreSettings.BackupDirectory, BackUpCopy)


                                                    While (File.Exists(BackUpDirectory))
                                                        FileNumber += 1
                                                        BackUpDirectory = Path.Combine(clsGlobals.MySettings.BackupRestoreSettings.BackupDirectory, _
                                                                                      String.Format("BackUpCopy#{0} on {2} of {1}", FileNumber, BackUpCopy, Now.ToString("yyyy-MM-dd")))
                                                        If FileNumber > 100000 Then
                                                            Exit While
                                                        End If
                                                    End While

                                                    BackUpCopy = BackUpDirectory

                                                    File.Copy(ObjReturn.ReturnFileName, BackUpCopy, True)

                                                    ' Each backup path is appended to
                                                    ' FileBefOnePersStateChange, which is created on
                                                    ' first use, so repeated changes build a history of
                                                    ' copies.
                                                    If ObjReturn.FileBefOnePersStateChange Is Nothing Then
                                                        ObjReturn.FileBefOnePersStateChange = New List(Of String)
                                                    End If
                                                    ObjReturn.FileBefOnePersStateChange.Add(BackUpCopy)

                                                    ' The second copy goes to DatabaseFolder\SLMST3, or
                                                    ' to DatabaseFolder itself if that subfolder still
                                                    ' does not exist after the create attempt.
                                                    BackUpCopy = Path.GetFileName(ObjReturn.ReturnFileName)
                                                    AppDataDirectory = clsGlobals.DatabaseFolder & "\SLMST3"

                                                    If Not My.Computer.FileSystem.DirectoryExists(AppDataDirectory) Then
                                                        My.Computer.FileSystem.CreateDirectory(AppDataDirectory)
                                                    End If
                                                    If Not My.Computer.FileSystem.DirectoryExists(AppDataDirectory) Then
                                                        AppDataDirectory = clsGlobals.DatabaseFolder
                                                    End If

                                                    BackUpDirectory = Path.Combine(AppDataDirectory, BackUpCopy)

                                                    ' FileNumber is not reset, so numbering continues
                                                    ' from the first loop. Example: if the first loop
                                                    ' stopped at #2, the first candidate here is #3.
                                                    While (File.Exists(BackUpDirectory))
                                                        FileNumber += 1
                                                        BackUpDirectory = Path.Combine(AppDataDirectory, _
                                                                                  String.Format("BackUpCopy#{0} on {2} of {1}", FileNumber, BackUpCopy, Now.ToString("yyyy-MM-dd")))
                                                        If FileNumber > 100000 Then
                                                            Exit While
                                                        End If
                                                    End While

                                                    BackUpCopy = BackUpDirectory

                                                    File.Copy(ObjReturn.ReturnFileName, BackUpCopy, True)

                                                    If ObjReturn.AppDataFileBefOnePStateChange Is Nothing Then
                                                        ObjReturn.AppDataFileBefOnePStateChange = New List(Of String)
                                                    End If
                                                    ObjReturn.AppDataFileBefOnePStateChange.Add(BackUpCopy)


                                                Catch ex As Exception
                                                    ' A failed backup does not stop the change. The
                                                    ' error shows in the status label with a "#B"
                                                    ' prefix, and the new state is still applied below.
                                                    If Debugger.IsAttached Then MessageBox.Show("One Person Company Check State Back up operation failed !" & _
                                                            vbCrLf & ex.Message & ex.StackTrace)
                                                    tspslError.Text = "#B " & ex.Message
                                                End Try
                                            Catch ex As Exception
                                                tspslError.Text = "#B2 " & ex.Message
                                            End Try
                                        End If
                                        ' Stores the new answer on the return whether or not the
                                        ' backups succeeded.
                                        ObjReturn.OnePersonCompanyCheckState = .OnePersionInfo.OnePersonCompanyCheckState
                                    Else
                                        ' Declining the dialog returns False, so the caller
                                        ' restores the previous state and opens no tab.
                                        MessageBox.Show(String.Format("Assessee constitution confirmation not obtained !{0}" & _
                                                                      "Can not continue without confirming whether One Person company or not.{0}{0}" & _
                                                                      "Please try again.", System.Environment.NewLine), _
                                                        "Dortaza easy to e-file ST3", _
                                                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                        Return False
                                    End If
                                End If
                            Case Else
                                ObjReturn.OnePersonCompanyCheckState = clsReturn.enmOnePersonCompanyCheck.YEARNOTAPPLICABLE

                        End Select
                    Else
                        ObjReturn.OnePersonCompanyCheckState = clsReturn.enmOnePersonCompanyCheck.NOTONEPERSON
                    End If
                End With
            End Using
            Return True
        Catch ex As Exception
            ' Any other error also returns False, so the return is not opened.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("Error on {1}{0}Msg{2}{0}{0}{3}", Environment.NewLine, _
                                              "Assessee constitution confirmation", ex.Message, ex.StackTrace))
            Else
                MessageBox.Show("Assessee constitution confirmation " & Environment.NewLine & ex.Message, _
                                "Abnormal Case", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Opens a return in a new tab after the constitution check.
    ''' </summary>
    Friend Sub ShowST3ReturnForm(ByVal ObjReturn As clsReturn)

        Try
            Try
                Dim labelText As String = String.Format("Preparing {0}, please wait...", ObjReturn.PartA.AssesseeName)
                ' The state is saved first so that a failed or declined confirmation leaves the
                ' return's OnePersonCompanyCheckState as it was.
                Dim prevState As clsReturn.enmOnePersonCompanyCheck = ObjReturn.OnePersonCompanyCheckState


                If Not ConfirmAssesseeConstitution(ObjReturn) Then
                    ObjReturn.OnePersonCompanyCheckState = prevState
                    Exit Sub
                End If


                ' Extra line for the progress message. CHECKED_FALSE, and states with no Case
                ' branch such as NOTONEPERSON and YEARNOTAPPLICABLE, leave it empty.
                Dim stp As String = ""
                Select Case ObjReturn.OnePersonCompanyCheckState
                    Case clsReturn.enmOnePersonCompanyCheck.CHECKED_TRUE_BELOW_50_LAKH
                        stp = "Constitution Confirmed as One Person Company and Previous year's aggregate taxable value less than 50 lakhs."

                    Case clsReturn.enmOnePersonCompanyCheck.CHECKED_TRUE_EXCEEDS_50_LAKH
                        stp = "Constitution Confirmed as One Person Company and Previous year's aggregate taxable value exceeds 50 lakhs."

                    Case clsReturn.enmOnePersonCompanyCheck.CHECKED_FALSE
                        stp = ""
                    Case clsReturn.enmOnePersonCompanyCheck.UNCHECKED
                        stp = "Constitution Confirmation of whether filing as a One Person Company not obtained."

                End Select

                labelText = String.Format("Preparing {1}, please wait...{0}{0}{2}", System.Environment.NewLine, ObjReturn.PartA.AssesseeName, stp)
                ' The progress window stays up until the Finally below closes it, even when
                ' building the tab throws.
                clsProcessThread.Show(labelText)
                Dim frm As New frmST3Return
                Dim tbp As TabPage

                With frm
                    .FormBorderStyle = Windows.Forms.FormBorderStyle.None

                    If .WindowState <> FormWindowState.Normal Then
                        .WindowState = FormWindowState.Normal
                    End If
                    .TopLevel = False
                    .Dock = DockStyle.Fill

                    ' Init runs while the form is still detached, before it is placed in its page.
                    .Init()
                    tbp = New TabPage(ObjReturn.PartA.AssesseeName & Space(5))

                    tbp.Controls.Add(frm)

                    ClosableTabControl1.TabPages.Add(tbp)
                    ClosableTabControl1.SelectedTab = tbp


                    ' The page's Handle is the key shared with FilesOpenedList, so both
                    ' collections can be cleaned up from just the TabPage later.
                    TabbedForms.Add(tbp.Handle, frm)

                    ' Challan, e-challan and login requests raised by the return form are routed
                    ' to this window's tab-opening methods.
                    AddHandler frm.ShowGARForm, AddressOf st3frm_ShowGARForm_EventHandler
                    AddHandler frm.ShowEChallanForm, AddressOf st3frm_ShowEChallanForm_EventHandler
                    AddHandler frm.ShowACESForm, AddressOf st3frm_ShowACESForm_EventHandler
                    AddHandler frm.FormClosed, AddressOf frmST3Return_FormClosed_EventHandler

                    tbp.Refresh()
                    .Refresh()

                End With
                ' The return is assigned after Show, and AddToFilesOpenedList then reads it back
                ' through frm.ST3Return.
                frm.Show()
                frm.ST3Return = ObjReturn
                AddToFilesOpenedList(frm.ST3Return, tbp)

            Catch ex As Exception
                Throw ex
            Finally
                clsProcessThread.Close()
            End Try
        Catch ex As Exception
            ' Outside a debugger, any error here is dropped without a message.
            If Debugger.IsAttached Then MessageBox.Show("ShowST3ReturnForm " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Each of these three handlers forwards a return form's request to the matching Show method.
    ''' </summary>
    Public Sub st3frm_ShowGARForm_EventHandler(ByVal sender As Object, ByVal GARObject As List(Of clsChallanGAR7))
        ShowGAR7Form(GARObject)
    End Sub
    Public Sub st3frm_ShowEChallanForm_EventHandler(ByVal sender As Object, ByVal STC As String)

        ShowEChallanForm(STC)
    End Sub
    Friend Sub st3frm_ShowACESForm_EventHandler(ByVal sender As Object, ByVal e As AcesLogEventArgs)
        ShowAcesLogForm(e)
    End Sub
    ''' <summary>
    ''' Handles a return form that closes itself. Its host page is found through Parent, and the
    ''' page gets the same cleanup as the close-button path. The ContainsKey guard means cleanup
    ''' runs at most once per page, even if the close-button path already removed the handle.
    ''' </summary>
    Private Sub frmST3Return_FormClosed_EventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)

        Try
            Dim frm As frmST3Return
            frm = TryCast(sender, frmST3Return)

            Dim tbpage As TabPage
            tbpage = TryCast(frm.Parent, TabPage)

            If tbpage IsNot Nothing AndAlso TabbedForms.ContainsKey(tbpage.Handle) Then
                ClosableTabControl1.CloseTab(tbpage)
                RemoveFromFilesOpenedList(tbpage)
                TabbedForms.Remove(tbpage.Handle)

                RemoveHandler frm.ShowGARForm, AddressOf st3frm_ShowGARForm_EventHandler
                RemoveHandler frm.FormClosed, AddressOf frmST3Return_FormClosed_EventHandler
            End If
        Catch ex As Exception
            MessageBox.Show("ST3 Return Form Close " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' WithEvents lets the Handles clauses below receive InvokationFailed and NavigationFailed.
    ''' </summary>
    Private WithEvents EBrowserAutomation As New clsIEBrowserAutomation

#Region "Show COMPLEY E FILING FORM"
    ''' <summary>
    ''' Encrypts and decrypts the credential strings kept in the register's Description column.
    ''' </summary>
    Dim StrEncryptor As New clsStringCryptor

    ''' <summary>
    ''' Finds the register row whose ID matches e.AssesseeID, decrypts its Description into a user
    ''' name and password, and sends them as the "userName" and "password" inputs. With no row, it
    ''' navigates with an empty input list. e goes along as the tag so that a failure can reopen the
    ''' login in a tab.
    ''' </summary>
    Friend Sub ShowAcesLogForm(ByVal e As AcesLogEventArgs)

        Try
            Dim InputList As New List(Of KeyValuePair(Of String, String))
            Dim Url As String = clsGlobals.CONST_ACES_LOGIN_PAGE_URL

            ' The filter is built by concatenation, so AssesseeID must form a valid
            ' DataTable.Select expression.
            Dim DBRows() As Data.DataRow = DatabaseSource.AssesseeData.SearchDataSet.Tables("Tbl_Register").Select("ID=" & e.AssesseeID)
            If DBRows.Length > 0 Then
                Dim Uname As String = ""
                Dim PW As String = ""

                Uname = DBRows(0).Item("Description").ToString

                Uname = getDecryptedUserNamePasswrord(Uname, PW)

                InputList.Add(New KeyValuePair(Of String, String)("userName", Uname))
                InputList.Add(New KeyValuePair(Of String, String)("password", PW))

                EBrowserAutomation.Navigate(Url, InputList, e)
            Else
                EBrowserAutomation.Navigate(Url, InputList, e)
            End If

        Catch ex As Exception
            MessageBox.Show("Error occurred while logging in Aces", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            If Debugger.IsAttached Then MessageBox.Show("ShowAcesLogForm " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Delegate matching ShowAcesLogFormInternally, used to re-run it on the UI thread.
    ''' </summary>
    Public Delegate Sub ShowAcesLogFormInternallyCallback(e As Object)
    ''' <summary>
    ''' Fallback login in a browser tab. When called off the UI thread, it re-invokes itself through
    ''' Invoke, which waits for the UI thread to finish. Decrypted credentials are written into
    ''' e.UName and e.PWD; decryption errors are ignored, so the tab still opens with whatever e
    ''' already held.
    ''' </summary>
    Friend Sub ShowAcesLogFormInternally(ByVal e As AcesLogEventArgs)

        If Me.InvokeRequired Then
            Dim sc As New ShowAcesLogFormInternallyCallback(AddressOf ShowAcesLogFormInternally)
            Me.Invoke(sc, New Object() {e})
        Else

            Try
                Try

                    clsProcessThread.Show(String.Format("Preparing form please wait..."))
                    Dim frm As New frmBrowser
                    With frm
                        .FormBorderStyle = Windows.Forms.FormBorderStyle.None

                        If .WindowState <> FormWindowState.Normal Then
                            .WindowState = FormWindowState.Normal
                        End If
                        .TopLevel = False
                        .Dock = DockStyle.Fill
                        Dim tbp As New TabPage("LOGON " & e.AssesseeName & Space(5))

                        tbp.Controls.Add(frm)

                        ClosableTabControl1.TabPages.Add(tbp)
                        ClosableTabControl1.SelectedTab = tbp
                        tbp.Refresh()


                    End With


                    Dim DBRows() As Data.DataRow = DatabaseSource.AssesseeData.SearchDataSet.Tables("Tbl_Register").Select("ID=" & e.AssesseeID)
                    If DBRows.Length > 0 Then
                        Try
                            Dim Uname As String = ""
                            Dim PW As String = ""

                            Uname = DBRows(0).Item("Description").ToString

                            Uname = getDecryptedUserNamePasswrord(Uname, PW)
                            e.UName = Uname
                            e.PWD = PW
                        Catch ex As Exception

                        End Try


                    End If

                    ' The browser gets the arguments, including any credentials, plus the login
                    ' URL constant before it is shown.
                    frm.ShowACESLogin(e, clsGlobals.CONST_ACES_LOGIN_PAGE_URL)

                    frm.Show()
                Catch ex As Exception
                    Throw ex
                Finally
                    clsProcessThread.Close()
                End Try
            Catch ex As Exception
                MessageBox.Show("Error occurred while logging in Aces", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

                If Debugger.IsAttached Then MessageBox.Show("ShowAcesLogFormInternally " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Builds an empty two-column key/value table. K is Unique, so each key can appear in one row
    ''' only.
    ''' </summary>
    Private Function getNewKeyValueDataTable() As DataTable
        Dim DT As New DataTable("Q")

        DT.Columns.Add("K", GetType(String))
        DT.Columns("K").Unique = True
        DT.Columns.Add("V", GetType(String))

        Return DT
    End Function
    ''' <summary>
    ''' Puts the user name and password into rows keyed "UserName" and "PassWord", commits them,
    ''' serialises the table to XML and encrypts the result. getDecryptedUserNamePasswrord reverses
    ''' it.
    ''' </summary>
    Private Function getEncryptedUserNamePasswrord(ByVal Uname As String, ByVal Pw As String) As String

        Dim DT As DataTable, DR As DataRow

        DT = getNewKeyValueDataTable()
        DT.Rows.Clear()
        DR = DT.NewRow
        DR.Item("K") = "UserName"
        DR.Item("V") = Uname
        DT.Rows.Add(DR)

        DR = DT.NewRow
        DR.Item("K") = "PassWord"
        DR.Item("V") = Pw
        DT.Rows.Add(DR)
        DT.AcceptChanges()
        Return StrEncryptor.Encrypt(StrEncryptor.getDataTableXmlString(DT), "")

    End Function
    ''' <summary>
    ''' Decrypts the string, loads the XML into a fresh key/value table and reads the two rows by
    ''' key. A missing key gives an empty value for that part. The user name is trimmed but the
    ''' password is not. Returns the user name; the password comes back through the ByRef argument.
    ''' </summary>
    Private Function getDecryptedUserNamePasswrord(ByVal EncStr As String, ByRef Passwrord As String) As String
        Dim DataString As String = ""
        Dim pwString As String = ""
        Dim DT As DataTable
        DT = getNewKeyValueDataTable()
        Dim DecriptedString As String = StrEncryptor.Decrypt(EncStr, "")
        StrEncryptor.setXmlStringToDataTable(DT, DecriptedString)
        If DT.Select("K = 'UserName'").Length > 0 Then
            ' !V is the VB member-access form of Item("V") on the row.
            DataString = Trim(DT.Select("K = 'UserName'")(0)!V)
        End If
        If DT.Select("K = 'PassWord'").Length > 0 Then
            pwString = DT.Select("K = 'PassWord'")(0)!V
        End If
        Passwrord = pwString
        Return DataString
    End Function
    ''' <summary>
    ''' Sends the STC as the "assesseeCode" input to the e-challan URL. The STC is also the tag, so
    ''' the failure handler can reopen the page in a tab with it.
    ''' </summary>
    Friend Sub ShowEChallanForm(ByVal STC As String)

        Try
            Dim InputList As New List(Of KeyValuePair(Of String, String))
            Dim Url As String = clsGlobals.CONST_ACES_ECHALLAN_PAGE_URL


            InputList.Add(New KeyValuePair(Of String, String)("assesseeCode", STC))

            EBrowserAutomation.Navigate(Url, InputList, STC)
        Catch ex As Exception
            MessageBox.Show("Error occurred while creating e-Challan", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            If Debugger.IsAttached Then MessageBox.Show("ShowEChallanForm " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Delegate matching ShowEChallanFormInternally, used to re-run it on the UI thread.
    ''' </summary>
    Public Delegate Sub ShowEChallanFormInternallyCallback(ByVal STC As String)
    ''' <summary>
    ''' Fallback e-challan page in a browser tab, with the same UI-thread marshalling and hosting
    ''' steps as ShowAcesLogFormInternally.
    ''' </summary>
    Friend Sub ShowEChallanFormInternally(ByVal STC As String)

        If Me.InvokeRequired Then
            Dim sc As New ShowEChallanFormInternallyCallback(AddressOf ShowEChallanFormInternally)
            Me.Invoke(sc, New Object() {STC})
        Else


            Try
                Try

                    clsProcessThread.Show(String.Format("Preparing form please wait..."))
                    Dim Frm As New frmBrowser
                    With Frm
                        .FormBorderStyle = Windows.Forms.FormBorderStyle.None

                        If .WindowState <> FormWindowState.Normal Then
                            .WindowState = FormWindowState.Normal
                        End If
                        .TopLevel = False
                        .Dock = DockStyle.Fill
                        Dim tbp As New TabPage("eChallan " & STC & Space(5))

                        tbp.Controls.Add(Frm)

                        ClosableTabControl1.TabPages.Add(tbp)
                        ClosableTabControl1.SelectedTab = tbp
                        tbp.Refresh()


                    End With


                    Frm.ShowEChallan(STC, clsGlobals.CONST_ACES_ECHALLAN_PAGE_URL)
                    Frm.Show()
                Catch ex As Exception
                    Throw ex
                Finally
                    clsProcessThread.Close()
                End Try
            Catch ex As Exception
                MessageBox.Show("Error occurred while creating e-Challan", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                If Debugger.IsAttached Then MessageBox.Show("ShowEChallanFormInternally " & ex.Message, 
                            "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If

    End Sub
#End Region


    ''' <summary>
    ''' Opens one tab per GAR-7 object, under one progress window. An empty list opens nothing. An
    ''' exception partway keeps the tabs already added and shows the errors.
    ''' </summary>
    Friend Sub ShowGAR7Form(ByVal ObjGAR7 As List(Of clsChallanGAR7))

        Try
            Try


                clsProcessThread.Show(String.Format("Preparing form please wait..."))
                For Each gar In ObjGAR7
                    Dim frm As New frmGAR7Challan
                    With frm
                        ' Lets each challan ask to go back to its return, handled by
                        ' frmGAR7_ShowMyReturnForm_EventHandler.
                        AddHandler .ShowMyReturnForm, AddressOf frmGAR7_ShowMyReturnForm_EventHandler
                        .FormBorderStyle = Windows.Forms.FormBorderStyle.None

                        If .WindowState <> FormWindowState.Normal Then
                            .WindowState = FormWindowState.Normal
                        End If
                        .TopLevel = False
                        .Dock = DockStyle.Fill
                        Dim tbp As New TabPage("G.A.R-7 " & gar.Name & Space(5))

                        tbp.Controls.Add(frm)

                        ClosableTabControl1.TabPages.Add(tbp)
                        ClosableTabControl1.SelectedTab = tbp
                        tbp.Refresh()


                    End With


                    frm.ShowReport(gar)
                    frm.Show()
                Next
            Catch ex As Exception
                Throw ex
            Finally
                clsProcessThread.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show("Error occurred while creating Challan", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MessageBox.Show("ShowGAR7Form " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Takes the user back to the return a challan came from. If its file is open, the tab is
    ''' selected. Otherwise, if the file still exists, the user is asked, and only Yes reopens it
    ''' without the project dialog.
    ''' </summary>
    Private Sub frmGAR7_ShowMyReturnForm_EventHandler(sender As Object, e As EventArgs)
        Dim FrmGAr7 As frmGAR7Challan
        FrmGAr7 = TryCast(sender, frmGAR7Challan)
        If FrmGAr7 IsNot Nothing Then
            Try

                If FrmGAr7.getGAR7Object IsNot Nothing Then
                    If OpenTab(FrmGAr7.getGAR7Object.ReturnFileName) = True Then
                        Exit Sub
                    End If
                    If (String.IsNullOrEmpty(FrmGAr7.getGAR7Object.ReturnFileName) = False AndAlso _
                        My.Computer.FileSystem.FileExists(FrmGAr7.getGAR7Object.ReturnFileName) = True) Then
                        Dim sMessage As String = String.Format("Return Form closed by the user." & _
                        "{0}Do you want to open ?{0}File: {1}", Environment.NewLine, FrmGAr7.getGAR7Object.ReturnFileName)

                        If (MessageBox.Show(sMessage, "Dortaza easy to e-file ST3", MessageBoxButtons.YesNoCancel,
                            MessageBoxIcon.Question) = DialogResult.Yes) Then

                            OpenProjectFileWithoutProjectDialogForm(FrmGAr7.getGAR7Object.ReturnFileName)

                        End If
                    End If
                End If

            Catch ex As Exception
                MessageBox.Show("Return Form closed by the user.", "Dortaza easy to e-file ST3",
                         MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
                If Debugger.IsAttached Then MessageBox.Show("Error on showing Return Form of GAR Challan " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Saves every page hosting a frmST3Return through SAVE_RETURN(False, str). Each non-empty str
    ''' is collected on its own line and shown in one message at the end.
    ''' </summary>
    Friend Sub SaveAllReturns()

        Try
            Try
                clsProcessThread.Show(String.Format("Saving return(s), please wait..."))
                Dim msg As String = ""
                For Each tbp As TabPage In ClosableTabControl1.TabPages
                    If Not tbp Is Nothing AndAlso Not tbp.Controls(0) Is Nothing Then
                        Dim frm As frmST3Return
                        frm = TryCast(tbp.Controls(0), frmST3Return)
                        If frm IsNot Nothing Then
                            Dim str As String = ""
                            frm.SAVE_RETURN(False, str)
                            If (String.IsNullOrEmpty(str) = False) Then
                                msg = msg & str & System.Environment.NewLine
                            End If
                        End If
                    End If
                Next
                If msg <> "" Then
                    ' The progress window is closed before the summary message so it does not
                    ' cover it; the Finally below calls Close again.
                    clsProcessThread.Close()
                    MessageBox.Show(msg, "Save All", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If

            Catch ex As Exception
                Throw ex
            Finally
                clsProcessThread.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show("MDI Save Return " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' On first display, an associated file on the command line takes priority; without one, the
    ''' menu form is shown.
    ''' </summary>
    Private Sub MDI_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        If OpenAssociatFileOnDoubleClidk() = False Then
            ShowMenuForm()

        End If

    End Sub
    Private Sub NewToolStripButtonAndMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ShowNewProjectDialogForm()
    End Sub
    Private Sub OpenToolStripButtonAndMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ShowOpenProjectDialogForm()
    End Sub
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ExitApp()
    End Sub
    Private Sub SaveToolStripButtonAndMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SaveAllReturns()
    End Sub
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Only a user close or an owner closing goes through ExitApp, whose False result cancels it;
    ''' any other close reason proceeds with no prompt.
    ''' </summary>
    Private Sub MDI_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Select Case e.CloseReason

            Case CloseReason.UserClosing, CloseReason.FormOwnerClosing
                e.Cancel = Not ExitApp()
        End Select


    End Sub
    ''' <summary>
    ''' Keeps the tab control covering the whole client area on every resize.
    ''' </summary>
    Private Sub MDI_Resize(ByVal sender As Object, ByVal e As System.EventArgs)
        With Me.ClosableTabControl1
            .SetBounds(Me.ClientRectangle.X, Me.ClientRectangle.Y, _
                Me.ClientRectangle.Width, Me.ClientRectangle.Height)
        End With

    End Sub

    ''' <summary>
    ''' Shows the settings dialog modally over the shared settings object.
    ''' </summary>
    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmSettings(clsGlobals.MySettings)
        frm.ShowDialog(Me)
    End Sub


    Private Sub ClientToolStripButton_Click(sender As Object, e As EventArgs) Handles ClientToolStripButton.Click
        ShowClientRegistryForm()
    End Sub
    Private Sub ClientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientToolStripMenuItem.Click
        ShowClientRegistryForm()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Try
            Dim frm As New DortazaAboutBox()
            frm.Owner = Me
            frm.ShowDialog()

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                            Environment.NewLine, "AboutToolStripMenuItem_Click ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3",
                        MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Help Show " & ex.Message, "Dortaza easy to e-file ST3",
                         MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ContentsToolStripMenuItem.Click, HelpToolStripButton.Click
        Try

            Dim frm As New frmHelp
            frm.Owner = Me
            frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("Help Show " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub SearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SearchToolStripMenuItem.Click
        ShowWebContentForm()
    End Sub

    ''' <summary>
    ''' Forwards a shortcut to the form in the selected tab when that form implements IST3Form.
    ''' Returns True even when no form took it; False only after an exception.
    ''' </summary>
    Friend Function SendShortCut(ByVal Key As Shortcut) As Boolean
        Try

            If ClosableTabControl1.SelectedTab IsNot Nothing AndAlso _
                ClosableTabControl1.SelectedTab.Controls(0) IsNot Nothing Then
                Dim frm As IST3Form
                frm = TryCast(ClosableTabControl1.SelectedTab.Controls(0), IST3Form)

                If frm IsNot Nothing Then

                    frm.HandleShortCuts(Key, "")
                End If

            End If

            Return True
        Catch ex As Exception
            MessageBox.Show("SendShortCut " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

        Return False
    End Function

    ''' <summary>
    ''' One handler for all shortcut menu items. Each item's ShortcutKeys value is cast by number to
    ''' Shortcut and forwarded to the active tab.
    ''' </summary>
    Private Sub F4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles _
                                F4ToolStripMenuItem.Click, CtrlLEftToolStripMenuItem.Click, F5ToolStripMenuItem.Click, CtrRightToolStripMenuItem.Click, _
                                F8ToolStripMenuItem.Click, CtrlGToolStripMenuItem.Click, CtrlHToolStripMenuItem.Click, CtrlSToolStripMenuItem.Click, _
                                CtrlWToolStripMenuItem.Click

        Try
            If TryCast(sender, ToolStripMenuItem) IsNot Nothing Then

                SendShortCut(CType(TryCast(sender, ToolStripMenuItem).ShortcutKeys, System.Windows.Forms.Shortcut))
            End If


        Catch ex As Exception
            MessageBox.Show("Short cut click " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Sends every hosted return form the selected page's handle, so each can compare it with its
    ''' own page. When nothing is selected (SelectedIndex -1), the handle sent is zero.
    ''' </summary>
    Private Sub ClosableTabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ClosableTabControl1.SelectedIndexChanged
        Try
            Dim selectedIndexHandle As IntPtr = 0
            If (ClosableTabControl1.SelectedIndex >= 0) Then
                Dim tpg As TabPage = ClosableTabControl1.TabPages.Item(ClosableTabControl1.SelectedIndex)
                selectedIndexHandle = tpg.Handle

            End If

            For Each iterateTabPage As TabPage In ClosableTabControl1.TabPages
                If iterateTabPage IsNot Nothing AndAlso TabbedForms.ContainsKey(iterateTabPage.Handle) Then
                    Dim form As frmST3Return = TabbedForms.Item(iterateTabPage.Handle)
                    If form IsNot Nothing Then form.HANDLE_RETURN_FORM_ACTIVATIONCHANGE(selectedIndexHandle)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show("Close Tab Index Change " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Raised when the automation could not handle a request. The URL tells which request it was,
    ''' and Tag carries what was passed to Navigate: AcesLogEventArgs for login, the STC string for
    ''' e-challan. Each opens its fallback tab; any other URL is ignored.
    ''' </summary>
    Private Sub EBrowserAutomation_InvokationFailed(ByVal sender As Object, ByVal Url As String, ByVal InputValues As List(Of KeyValuePair(Of String, String)), ByVal Tag As Object) _
        Handles EBrowserAutomation.InvokationFailed
        Try
            Select Case Url
                Case clsGlobals.CONST_ACES_LOGIN_PAGE_URL
                    Dim eArgs As AcesLogEventArgs = TryCast(Tag, AcesLogEventArgs)
                    ShowAcesLogFormInternally(eArgs)
                Case clsGlobals.CONST_ACES_ECHALLAN_PAGE_URL
                    Dim stc As String
                    stc = TryCast(Tag, String)
                    ShowEChallanFormInternally(stc)

            End Select
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("EBrowserAutomation_InvokationFailed " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' A navigation failure is caught here with no action.
    ''' </summary>
    Private Sub EBrowserAutomation_NavigationFailed(ByVal sender As Object, ByVal Url As String, ByVal InputValues As System.Collections.Generic.List(Of System.Collections.Generic.KeyValuePair(Of String, String)), ByVal Tag As Object) _
       Handles EBrowserAutomation.NavigationFailed
        Try


        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("EBrowserAutomation_NavigationFailed " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Delegate used to re-run ShowNoConnectionError on the UI thread.
    ''' </summary>
    Public Delegate Sub ShowNoConnectionErrorCallback(ByVal e As Object)
    ''' <summary>
    ''' Shows a fixed "page cannot be displayed" message, re-invoking itself on the UI thread when
    ''' called from another thread.
    ''' </summary>
    Friend Sub ShowNoConnectionError(ByVal e As Object)

        If Me.InvokeRequired Then
            Dim sc As New ShowNoConnectionErrorCallback(AddressOf ShowNoConnectionError)
            Me.Invoke(sc, New Object() {e})
        Else
            MessageBox.Show("The page cannot be displayed " & System.Environment.NewLine &
                            "The page you are looking for might have been removed or had its name changed.  ",
                                    "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        End If

    End Sub

End Class
