''' <summary>
''' Lets the user edit a settings object of type clsSettings through data-bound controls, and also
''' back up, restore and update the database and check for program updates. The constructor stores
''' the result of Clone on the passed object in SettingsObject, whose setter points ReturnBindSrc at
''' it and calls AddBinding, so the checkboxes and path textboxes read and write its nested
''' properties. The browse buttons only set textbox text, and the bindings carry each choice into
''' the settings object. The OK handler copies that object into clsGlobals.MySettings and saves only
''' when IsChanged reports edits, while Cancel just closes. Backup, restore and data update check
''' their input first and then hand the work to clsGlobals or clsDataUpdator, while UpdateChecker
''' and _DataUpdator raise events that switch buttons and progress controls on and off.
''' </summary>
Public Class frmSettings
    ''' <summary>
    ''' Set to True for the length of the Load handler and reset in its Finally block.
    ''' </summary>
    Dim mIsLoading As Boolean
    ''' <summary>
    ''' Backing field for SettingsObject. It is the object that all bindings and browse dialogs read
    ''' and write.
    ''' </summary>
    Dim m_SettingsObj As clsSettings
    Dim m_ReturnBindSrc As New BindingSource
    Dim fbd As New FolderBrowserDialog
    ''' <summary>
    ''' A second folder dialog, used only by the backup path button and kept apart from fbd, which
    ''' the three Xml location buttons share.
    ''' </summary>
    Dim bkfbd As New FolderBrowserDialog
    Dim ofd As New OpenFileDialog
    Dim WithEvents UpdateChecker As New clsCheckUpdatesSLM

    Public Sub New(ByVal ObjectSettings As clsSettings)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Try
            ' Everything in the form is bound to the object returned by Clone.
            ' clsGlobals.MySettings changes only in the OK handler, so Cancel leaves it untouched.
            ' If the argument is Nothing, the message box is shown and no bindings are added.
            SettingsObject = ObjectSettings.Clone
        Catch ex As Exception
            MessageBox.Show("frmSettings Initialize " & ex.Message)
        End Try


        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' The setter must run before the controls can show anything. It sets the binding source first,
    ''' fills a blank backup directory, and then adds the bindings.
    ''' </summary>
    Public Property SettingsObject() As clsSettings
        Get
            Return m_SettingsObj
        End Get
        Set(ByVal value As clsSettings)
            m_SettingsObj = value
            ReturnBindSrc.DataSource = m_SettingsObj
            ' A blank backup directory falls back to the Xml backup location. For example, with
            ' BackupDirectory blank and BackupLocation "D:\Bak", txtBackupPath opens showing
            ' "D:\Bak". The default is written before AddBinding so the textbox picks it up.
            If m_SettingsObj.BackupRestoreSettings.BackupDirectory = "" Then
                m_SettingsObj.BackupRestoreSettings.BackupDirectory = m_SettingsObj.XmlSettings.BackupLocation
            End If
            AddBinding()
        End Set
    End Property

    Public Property ReturnBindSrc() As System.Windows.Forms.BindingSource
        Get
            Return m_ReturnBindSrc
        End Get
        Set(ByVal value As System.Windows.Forms.BindingSource)
            m_ReturnBindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' Each binding names a dotted path, such as "ReturnSettings.AutoFillD1Row", that the binding
    ''' source follows into nested objects of the settings object. The checkbox bindings use the
    ''' default update mode and write back when the control validates. The path textboxes use
    ''' OnPropertyChanged, so every change to Text, whether typed or set in code, reaches the
    ''' settings object at once.
    ''' </summary>
    Friend Sub AddBinding()
        Try
            Dim CheckStatBinding As New Binding("Checked", ReturnBindSrc, "ReturnSettings.AutoCalcSTPayable")
            chkAutoST.DataBindings.Add(CheckStatBinding)
            CheckStatBinding = New Binding("Checked", ReturnBindSrc, "ReturnSettings.AutoCalcEduCessPayable")
            chkAutoEdu.DataBindings.Add(CheckStatBinding)
            CheckStatBinding = New Binding("Checked", ReturnBindSrc, "ReturnSettings.AutoCalcSHECPayable")
            chkAutoShec.DataBindings.Add(CheckStatBinding)

            CheckStatBinding = New Binding("Checked", ReturnBindSrc, "ReturnSettings.AutoFillD1Row")
            chkD1.DataBindings.Add(CheckStatBinding)
            CheckStatBinding = New Binding("Checked", ReturnBindSrc, "ReturnSettings.AutoFillDA1Row")
            chkDA1.DataBindings.Add(CheckStatBinding)
            CheckStatBinding = New Binding("Checked", ReturnBindSrc, "ReturnSettings.AutoFillDB1Row")
            chkDB1.DataBindings.Add(CheckStatBinding)
            CheckStatBinding = New Binding("Checked", ReturnBindSrc, "ReturnSettings.AutoFillE1Row")
            chkE1.DataBindings.Add(CheckStatBinding)
            CheckStatBinding = New Binding("Checked", ReturnBindSrc, "ReturnSettings.AutoFillF1Row")
            chkF1.DataBindings.Add(CheckStatBinding)

            Dim LocationBinding As New Binding("Text", ReturnBindSrc, "XmlSettings.XmlOutputLocation", False, DataSourceUpdateMode.OnPropertyChanged)
            txtXmlLocation.DataBindings.Add(LocationBinding)
            LocationBinding = New Binding("Text", ReturnBindSrc, "XmlSettings.BackupLocation", False, DataSourceUpdateMode.OnPropertyChanged)
            txtBackupLocation.DataBindings.Add(LocationBinding)
            LocationBinding = New Binding("Text", ReturnBindSrc, "XmlSettings.DataFileLocation", False, DataSourceUpdateMode.OnPropertyChanged)
            txtDataFileLocation.DataBindings.Add(LocationBinding)
            LocationBinding = New Binding("Text", ReturnBindSrc, "BackupRestoreSettings.BackupDirectory", False, DataSourceUpdateMode.OnPropertyChanged)
            txtBackupPath.DataBindings.Add(LocationBinding)
            LocationBinding = New Binding("Text", ReturnBindSrc, "BackupRestoreSettings.RestorationFile", False, DataSourceUpdateMode.OnPropertyChanged)
            txtRestoreFile.DataBindings.Add(LocationBinding)

        Catch ex As Exception
            ' A bad property path or a second binding on the same control property throws here.
            ' The bindings added before the failing one stay in place.
            MessageBox.Show("Add Settings " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Xml"
    Private Sub btnBrowseXmlLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseXmlLocation.Click
        Try
            ' The dialog opens at the folder now stored in the settings. Writing the chosen path
            ' to the textbox, rather than to the setting, lets the OnPropertyChanged binding
            ' update the setting.
            fbd.SelectedPath = m_SettingsObj.XmlSettings.XmlOutputLocation
            If fbd.ShowDialog = DialogResult.OK Then
                txtXmlLocation.Text = fbd.SelectedPath
            End If
        Catch ex As Exception
            ' Errors are shown only while a debugger is attached. Otherwise the click just does
            ' nothing.
            If Debugger.IsAttached Then MessageBox.Show("btnBrowseXmlLocation_Click " & ex.Message)
        End Try
    End Sub
    Private Sub ButtonDataFileLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDataFileLocation.Click
        Try
            fbd.SelectedPath = m_SettingsObj.XmlSettings.DataFileLocation
            If fbd.ShowDialog = DialogResult.OK Then
                txtDataFileLocation.Text = fbd.SelectedPath
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("btnBrowseButtonDataFileLocation_Click " & ex.Message)
        End Try
    End Sub
    Private Sub ButtonBackupLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackupLocation.Click
        Try
            fbd.SelectedPath = m_SettingsObj.XmlSettings.BackupLocation
            If fbd.ShowDialog = DialogResult.OK Then
                txtBackupLocation.Text = fbd.SelectedPath
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("btnBrowseButtonBackupLocation_Click " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Backup restore"
    Private Sub btnChangeBakUpPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeBakUpPath.Click
        Try
            ' Opens at the current backup directory, which may be the Xml backup location filled
            ' in by the SettingsObject setter.
            bkfbd.SelectedPath = m_SettingsObj.BackupRestoreSettings.BackupDirectory
            If bkfbd.ShowDialog = DialogResult.OK Then
                txtBackupPath.Text = bkfbd.SelectedPath
            End If
        Catch ex As Exception
            MessageBox.Show("btnBrowseBakUpPathLocation_Click " & ex.Message)
        End Try
    End Sub
    Private Sub btnBrowseRestoreFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseRestoreFile.Click
        Try
            ' Setting FilterIndex to 2 makes the dialog open on the second filter, the all-files
            ' entry. RestoreDirectory puts the process's current directory back after the dialog
            ' closes.
            ofd.Filter = "Dortaza db files()|*.sdf|All files (*.*)|*.*"
            ofd.FilterIndex = 2
            ofd.RestoreDirectory = True
            If ofd.ShowDialog = DialogResult.OK Then
                txtRestoreFile.Text = ofd.FileName
            End If
        Catch ex As Exception
            MessageBox.Show("Restore ofd " & ex.Message)
        End Try
    End Sub
    Private Sub btnBackUpDb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackUpDb.Click
        takeBakup()
    End Sub

    ''' <summary>
    ''' Runs three steps in order: the folder must exist, it must not be the live database folder,
    ''' and then clsGlobals.BackUpDbFile does the copy. Either failed check shows a message and
    ''' returns before any copying.
    ''' </summary>
    Private Sub takeBakup()

        Try
            If Not My.Computer.FileSystem.DirectoryExists(txtBackupPath.Text) Then
                System.Windows.Forms.MessageBox.Show(String.Format("Invalid backup path{0}Folder does not exists !", Environment.NewLine), _
                                                     "Folder not found", _
                                                     System.Windows.Forms.MessageBoxButtons.OKCancel, _
                                                     System.Windows.Forms.MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' The comparison ignores case and surrounding spaces, so "C:\Data " matches "c:\data"
            ' and is refused as the database folder.
            If txtBackupPath.Text.ToLower.Trim = clsGlobals.DatabaseFolder.ToLower.Trim Then
                System.Windows.Forms.MessageBox.Show(String.Format("Invalid backup path{0}Can not copy file to folder '{1}' !", Environment.NewLine, txtBackupPath.Text), _
                                                     "Reserved Folder", _
                                                     System.Windows.Forms.MessageBoxButtons.OKCancel, _
                                                     System.Windows.Forms.MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Dim LocalUserDbFile As String = ""
            ' LocalUserDbFile goes into the failure message, so whatever text the call leaves in
            ' it is shown to the user.
            If clsGlobals.BackUpDbFile(txtBackupPath.Text.Trim, LocalUserDbFile, True) Then
                System.Windows.Forms.MessageBox.Show("Backup successful.", "Success", System.Windows.Forms.MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)
            Else
                System.Windows.Forms.MessageBox.Show("Database backup failed." & Environment.NewLine & LocalUserDbFile, "Failed", System.Windows.Forms.MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)
            End If
        Catch ex As Exception
            MessageBox.Show("Backup Error " & ex.Message)
        End Try
    End Sub
    Private Sub btnRestoreDb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreDb.Click
        Try
            ' The button stays disabled while the dialogs of takeRestore are open, and the Finally
            ' block turns it back on whether the restore succeeds, is cancelled or throws.
            btnRestoreDb.Enabled = False
            takeRestore()
        Catch ex As Exception
        Finally
            btnRestoreDb.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Shared and free of prompts, so it can restore without a form instance. It repeats the
    ''' existence and format checks of takeRestore but reports problems through ErrMessage and the
    ''' return value. The info text from RestoreDatabase is dropped, and any exception gives False.
    ''' </summary>
    Friend Shared Function TakeARestore(ByVal restoreSrcFile As String, Optional ByRef ErrMessage As String = "") As Boolean
        Try
            If Not My.Computer.FileSystem.FileExists(restoreSrcFile) Then
                ErrMessage = String.Format("Invalid restore file name{0}File does not exists !", Environment.NewLine)
                Return False
            End If
            ' A file is accepted if either format check passes. A file that fails VER01 but passes
            ' VER02 still goes through to the restore.
            If Not clsGlobals.ValidateDbFileVER01(restoreSrcFile) AndAlso Not clsGlobals.ValidateDbFileVER02(restoreSrcFile) Then
                ErrMessage = String.Format("Invalid restore file{0}Not a valid database file !", Environment.NewLine)
                Return False
            End If
            Dim infoMessage As String = ""
            If clsGlobals.RestoreDatabase(restoreSrcFile, infoMessage) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("TakeARestore Error " & ex.Message & ex.StackTrace)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Checks the chosen file, then asks whether to back up first. Only the No answer goes on to
    ''' clsGlobals.RestoreDatabase. Yes stops so the user can click Backup, and Cancel or closing
    ''' the box stops as well.
    ''' </summary>
    Private Sub takeRestore()
        Try
            ' The existence check uses the text as typed, while the format checks and the restore
            ' use the trimmed text.
            If Not My.Computer.FileSystem.FileExists(txtRestoreFile.Text) Then
                System.Windows.Forms.MessageBox.Show(String.Format("Invalid restore file name{0}File does not exists !", Environment.NewLine), _
                                                     "File not exists", _
                                                     System.Windows.Forms.MessageBoxButtons.OKCancel, _
                                                     System.Windows.Forms.MessageBoxIcon.Error)
                Exit Sub
            End If
            If Not clsGlobals.ValidateDbFileVER01(txtRestoreFile.Text.Trim) AndAlso Not clsGlobals.ValidateDbFileVER02(txtRestoreFile.Text.Trim) Then
                System.Windows.Forms.MessageBox.Show(String.Format("Invalid restore file{0}Not a valid database file !", Environment.NewLine), _
                                                     "Invalid file", _
                                                     System.Windows.Forms.MessageBoxButtons.OKCancel, _
                                                     System.Windows.Forms.MessageBoxIcon.Error)
                Exit Sub
            End If

            Select Case MessageBox.Show(String.Format("To prevent data loss it's highly recommended to backup current database before restoring database {0}{0}Do you want to backup current database now ?", Environment.NewLine), _
                                        "Backup before Restoring", _
                                        MessageBoxButtons.YesNoCancel, _
                                        MessageBoxIcon.Exclamation, _
                                        MessageBoxDefaultButton.Button1)
                ' Yes means back up first, so the restore is dropped here and the user is told to
                ' start the backup by hand.
                Case Windows.Forms.DialogResult.Yes
                    MessageBox.Show(String.Format("Database restore cancelled for taking backup first by the user.{0}{0}Please click 'Backup' to backup database.", Environment.NewLine), _
                        "Restore cancelled", _
                        MessageBoxButtons.OKCancel, _
                        MessageBoxIcon.Information)
                Case System.Windows.Forms.DialogResult.No
                    Dim infoMessage As String = ""
                    ' infoMessage is added to both the success and the failure message, so any
                    ' detail the restore returns is shown either way.
                    If clsGlobals.RestoreDatabase(txtRestoreFile.Text.Trim, infoMessage) Then
                        MessageBox.Show(String.Format("Database restoration succeeded.{0}{1}", Environment.NewLine, infoMessage), _
                            "Success", MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)
                    Else
                        MessageBox.Show("Database restore failed." & Environment.NewLine & infoMessage, "Failed", MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)
                    End If
                Case Else
                    MessageBox.Show("Database restore cancelled by the user.", _
                        "Cancelled", _
                        MessageBoxButtons.OKCancel, _
                        MessageBoxIcon.Asterisk)
            End Select
        Catch ex As Exception
            MessageBox.Show("Restore Error " & ex.Message)
        End Try
    End Sub
#End Region

    Private Sub frmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            mIsLoading = True


            lblCurrentVersion.Text = clsGlobals.GetVersionString()
            ' The checker is given the progress bar and label before InitializebgChkUpdate runs,
            ' so the progress controls are set before initialisation.
            UpdateChecker.bgChkUpdateProgressBarCtrl = ProgressBarCheckUpdates
            UpdateChecker.bgChkUpdateProgressControl = LabelCheckUpdates
            UpdateChecker.InitializebgChkUpdate()
            ' TabPage3 is removed at load, so that tab never appears while this form is open.
            TabControl1.TabPages.Remove(TabPage3)


        Catch ex As Exception
            MessageBox.Show("frmSettings_Load " & ex.Message)
        Finally
            mIsLoading = False
        End Try
    End Sub

    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' IsChanged decides whether anything is written. With no edits, OK closes the form without
        ' touching or saving clsGlobals.MySettings.
        If m_SettingsObj.IsChanged Then
            clsGlobals.MySettings.SetValues(m_SettingsObj)
            clsGlobals.MySettings.Save()
        End If

        ' Setting DialogResult closes the form when it is shown modally and passes OK back to the
        ' caller.
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The tabs are matched by Name. Showing the backup tab turns the restore button back on in
        ' case it was left disabled.
        If TabControl1.SelectedTab.Name = TabPage2.Name Then
            If Not btnRestoreDb.Enabled Then btnRestoreDb.Enabled = True
        ElseIf TabControl1.SelectedTab.Name = TabPage4.Name Then
            LabelCheckUpdates.Visible = True
            lblCurrentVersion.Text = clsGlobals.GetVersionString()
            ' Because visibility follows IsBusy, a check started earlier that is still running
            ' shows its progress again when the updates tab is reopened.
            PictureLoading.Visible = UpdateChecker.IsBusy
            ProgressBarCheckUpdates.Visible = UpdateChecker.IsBusy
            LabelCheckUpdates.Text = IIf(UpdateChecker.IsBusy, "Cheking ...", "")
        End If

    End Sub

    Private Sub btnBrowseXmlLocation_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBrowseXmlLocation.MouseDown
        ' Old tooltips are cleared first. A middle-button press then shows a tooltip on the button
        ' listing the common application data, local user application data and common program
        ' files folders.
        ToolTipSecret1.RemoveAll()
        If e.Button = Windows.Forms.MouseButtons.Middle Then ToolTipSecret1.Show(String.Format("Paths{0}Sdf:{1}{0}ComAppData{2}{0}LocUserApp{3}{0}Comm{4}{0}", _
                                                                                               Environment.NewLine, "", _
                                                                                               Windows.Forms.Application.CommonAppDataPath,
                                                                                               Windows.Forms.Application.LocalUserAppDataPath, Environment.GetFolderPath(Environment.SpecialFolder.CommonProgramFiles)), btnBrowseXmlLocation)
    End Sub

    ''' <summary>
    ''' Declared WithEvents so that the Started and Finished handlers below follow whatever instance
    ''' the DataUpdator property holds.
    ''' </summary>
    Private WithEvents _DataUpdator As New clsDataUpdator

  
    Public Property DataUpdator() As clsDataUpdator
        Get
            Return _DataUpdator
        End Get
        Set(ByVal value As clsDataUpdator)
            _DataUpdator = value
        End Set
    End Property

    ''' <summary>
    ''' While an update runs, the start button is off and cancel is on. Finished reverses both.
    ''' </summary>
    Private Sub _DataUpdator_Started(ByVal sender As Object, ByVal e As System.EventArgs) Handles _DataUpdator.Started
        btnUpdate.Enabled = False
        btnCancelUpdate.Enabled = True
        ProgressBarUpdate.Visible = True
    End Sub

    Private Sub _DataUpdator_Finished(ByVal sender As Object, ByVal e As System.EventArgs) Handles _DataUpdator.Finished
        btnUpdate.Enabled = True
        btnCancelUpdate.Enabled = False
        ProgressBarUpdate.Visible = False
        ' Shows the two result strings of the updater on separate bullet lines once the work ends.
        MessageBox.Show("* " & _DataUpdator.AbtWorkResult & vbNewLine & "* " & _DataUpdator.ExcWorkResult, _
                        "Data Update", MessageBoxButtons.OK)
    End Sub

    Dim ofdata As New OpenFileDialog
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            Try
                ' A missing file stops the update before a connection string is built.
                If Not IO.File.Exists(txtUpdataFile.Text) Then
                    System.Windows.Forms.MessageBox.Show("Updation failed !, Invalid data file.")
                    Exit Sub
                End If
            Catch ex As Exception
            End Try

            ' ConnectionStr must be set before UpdateData. It always points at the database file
            ' built from clsGlobals.DatabaseFolder and SdfFileName.
            DataUpdator.ConnectionStr = clsST3Data._createConnectionString(IO.Path.Combine(clsGlobals.DatabaseFolder, clsGlobals.SdfFileName))
            DataUpdator.UpdateData(txtUpdataFile.Text.Trim)
        Catch ex As Exception
            MessageBox.Show("Error on updation " & ex.Message, "Updation failed !")
        End Try
    End Sub

    Private Sub btnCancelUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelUpdate.Click
        Try
            ' Cancel passes the request to the updater. The buttons change back only when Finished
            ' is raised.
            DataUpdator.CancelUpdate()
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src: Cancel Update " & Environment.NewLine & ex.Message, _
                                                        "eMsg", _
                                                        MessageBoxButtons.OK, _
                                                        MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnDataBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDataBrowse.Click
        Try
            ofdata.Title = "Select data file."
            ofdata.Filter = "Dortaza data update files()|*.sxm|All files (*.*)|*.*"
            ' Like the restore dialog, it opens on the second filter, the all-files entry.
            ofdata.FilterIndex = 2
            ofdata.RestoreDirectory = True

            If ofdata.ShowDialog = DialogResult.OK Then
                txtUpdataFile.Text = ofdata.FileName
            End If
        Catch ex As Exception
            MessageBox.Show("Err Update of data " & ex.Message)
        End Try
    End Sub

    Private Sub btnCheckNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckNow.Click
        Try
            ' The button stays disabled until CheckingCompleted turns it back on, so a second
            ' check cannot start from it in the meantime.
            btnCheckNow.Enabled = False
            LabelCheckUpdates.Text = "Checking ..."
            LabelCheckUpdates.Visible = True
            ProgressBarCheckUpdates.Visible = True
            PictureLoading.Visible = True
            ' Refresh repaints at once instead of on a later message-loop pass, so the label,
            ' picture and progress bar are drawn before CheckNow runs.
            Me.Refresh()
            Me.PictureLoading.Refresh()
            Me.ProgressBarCheckUpdates.Refresh()
            UpdateChecker.CheckNow(clsGlobals.VersionMajor, clsGlobals.VersionMinor, clsGlobals.VersionPrivate)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The Code argument is not read here. The handler only resets the progress bar to zero, hides
    ''' the loading picture and turns the check button back on.
    ''' </summary>
    Private Sub UpdateChecker_CheckingCompleted(ByVal Sender As Object, ByVal Code As Integer) Handles UpdateChecker.CheckingCompleted
        Try
            btnCheckNow.Enabled = True
            ProgressBarCheckUpdates.Value = 0
            PictureLoading.Visible = False
        Catch ex As Exception

        End Try
    End Sub
End Class
