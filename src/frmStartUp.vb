' Runs the start-up splash form. It checks the licence stored in a local SQL Server Compact
' database, then either opens the key-entry form or restores settings and data and opens the main
' MDI form. The nested clsProductKey class keeps one open connection to that database and loads
' two tables, the saved keys and the assessee register, into a DataSet that IsProductActivated and
' RestoreFromRecentBackup read. ShowLicense must assign the ProductKey property before either of
' them runs. After the licence step, unless that step ended the program, an update check is
' started and its result appears as a tray balloon whose click opens the download pages.
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Threading
Public Class frmStartUp
    ''' <summary>
    ''' Started from the Shown handler; its CheckingCompleted event is handled by
    ''' UpdateChecker_CheckingCompleted, which reads UpdateResult.
    ''' </summary>
    Private WithEvents UpdateChecker As New clsCheckUpdatesSLM
    ''' <summary>
    ''' Holds the machine code from getCpuID when no key is accepted, and the same value is handed
    ''' to the key form.
    ''' </summary>
    Private ProductID As String
    ''' <summary>
    ''' Written into the Description column of the single Table_Service row left after expiry.
    ''' Finding it in the first row, ordered by ID, ends the program on any later start, independent
    ''' of the date comparison.
    ''' </summary>
    Private Const EXPIRY_TAG = "__EXPIRED__"
    ' Set where the licence step ends the program, so that no update check is started then.
    Private m_ProgramEnds As Boolean = False

    Private Sub frmStartUp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With Me
            Label2.Text = "VERSION " & clsGlobals.GetVersionString
            ' Centres the form in the screen's working area. The division yields a Double that VB
            ' converts to Integer for the Point; for example, a width of 1366 and a form of 500
            ' give 433.
            .Location = New Point((My.Computer.Screen.WorkingArea.Width - .Width) / 2, (My.Computer.Screen.WorkingArea.Height - .Height) / 2)
            .Refresh()
        End With
        ' The expiry tray icon stays hidden until showExpiryNotification needs it.
        NotifyIconExpiry.Visible = False
    End Sub

    Private Sub frmStartUp_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Me.Refresh()
        ' Under Mono, Refresh paints only the form itself; its labels are painted from the queue.
        Application.DoEvents()
        ' Runs synchronously. On expiry it blocks for about eight seconds, and every path that
        ' ends the program sets m_ProgramEnds before returning here.
        ShowLicense()
        If Not m_ProgramEnds Then UpdateChecker.CheckIfConnected(clsGlobals.VersionMajor, clsGlobals.VersionMinor, clsGlobals.VersionPrivate)
    End Sub

    ''' <summary>
    ''' Chooses between the key form and the main form. The inner handler shows a generic message
    ''' for any failure, and its Finally hides this splash form in every case; the outer handler
    ''' only catches errors raised while doing that.
    ''' </summary>
    Private Sub ShowLicense()
        Try
            Try

                Dim objKeyForm As New KeyForm(Me)

                ' The database path is built from DatabaseFolder and SdfFileName. ProductKey must
                ' be set here before IsProductActivated, RestoreFromRecentBackup and
                ' SaveKeyAndShowMainForm use it.
                ProductKey = New clsProductKey(clsST3Data._createConnectionString(clsGlobals.DatabaseFolder & "\" & clsGlobals.SdfFileName))
                If Not IsProductActivated() Then
                    ' No key was accepted, so the key form gets the same machine code that
                    ' IsProductActivated passes to KeyForm.fn_CheckKey with each stored key.
                    ProductID = getCpuID()
                    objKeyForm.ProductID = ProductID
                    Me.Hide()
                    objKeyForm.Show()
                Else
                    ' Settings go first, since the backup restore and folder icon steps read
                    ' BackupLocation and DataFileLocation from the settings this step may upgrade.
                    RestoreSettingsFromRecent()
                    RestoreFromRecentBackup()
                    SetIConToDataFolder()
                    frmParentMDI.Show()
                    frmParentMDI.Refresh()

                    Me.Hide()
                End If

            Catch ex As Exception
                MessageBox.Show("Startup error !", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally

                Me.Hide()
            End Try
        Catch ex As Exception
            MessageBox.Show(" ShowLicense " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Stores an entered key and opens the main form. Arguments go by position: the key with
    ''' pKeyAccepted True, the current time, the OS version string into MachineCode, the machine
    ''' name into MachineInfo, the user name into Tag, the program version into Comments and a fixed
    ''' text into Description. varErr receives any database error text.
    ''' </summary>
    Friend Function SaveKeyAndShowMainForm(ByVal Key As String) As Boolean
        Try

            Dim varErr As String = ""
            If Not ProductKey.SaveToDb(Key, True, Now, Environment.OSVersion.VersionString, Environment.MachineName, Environment.UserName, clsGlobals.GetVersionString(), "Internal error", varErr) Then
                ' On a failed save the restore steps are skipped, but the main form is still
                ' opened below and the function still returns True.
                MessageBox.Show("Internal error occurred, please note down your key.", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                RestoreSettingsFromRecent()
                RestoreFromRecentBackup()
                SetIConToDataFolder()
            End If
            frmParentMDI.Show()
            frmParentMDI.Refresh()
            Return True

        Catch ex As Exception
            MessageBox.Show("ShowMainForm " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        Finally
            ' Runs on success and failure alike, so the splash form is hidden in both cases.
            Me.Hide()
        End Try
    End Function

    ''' <summary>
    ''' Sets a custom icon on the data folder through clsGlobals.SET_FOLDER_ICON only when the
    ''' folder has no desktop.ini yet, so an existing one is left untouched. Errors from setting the
    ''' icon are swallowed and still give True; only an error before that, such as building the
    ''' path, gives False.
    ''' </summary>
    Friend Function SetIConToDataFolder() As Boolean
        Try
            Dim IniFile = System.IO.Path.Combine(clsGlobals.MySettings.XmlSettings.DataFileLocation, "desktop.ini")
            If Not File.Exists(IniFile) Then
                Try
                    clsGlobals.SET_FOLDER_ICON(clsGlobals.MySettings.XmlSettings.DataFileLocation, clsGlobals.DataIconFile,
                       "Dortaza ST3 Data document folder", "0", "1")
                Catch ex As Exception
                End Try
            End If
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Upgrades the stored settings from an earlier settings file when they were just recreated, or
    ''' when their stored version is lower than the running one. The version stamp is written only
    ''' after a successful upgrade, so in the version branch a failed upgrade is tried again on the
    ''' next start. Returns True on every path, including errors, which show a message only under a
    ''' debugger.
    ''' </summary>
    Friend Function RestoreSettingsFromRecent() As Boolean

        Try
            Dim ret As Boolean
            If clsGlobals.MySettings.SettingsRecreated Then
                ' Recreated settings are upgraded without any version comparison.
                ret = clsGlobals.MySettings.UpgradeFromExisting(clsGlobals.MySettings.FileFolder, ".xml")
                If ret Then
                    clsGlobals.MySettings.Version = clsGlobals.GetVersionString()
                    clsGlobals.MySettings.Save()
                End If
            Else
                ' The dotted parts are compared one by one as numbers. Settings are upgraded only
                ' when the stored version is lower than the running one.
                If CompareVersionStrings(clsGlobals.MySettings.Version, clsGlobals.GetVersionString) < 0 Then
                    ret = clsGlobals.MySettings.UpgradeFromExisting(clsGlobals.MySettings.FileFolder, ".xml")
                    If ret Then
                        clsGlobals.MySettings.Version = clsGlobals.GetVersionString()
                        clsGlobals.MySettings.Save()
                    End If
                End If
            End If
            Return True
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("SaveKeyAndShowMainForm: RestoreFromRecentBackup  Settings.UpgradeFromExisting" & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Return True
        Finally
        End Try

    End Function

    ''' <summary>
    ''' Returns -1, 0 or 1. Missing parts count as 0, and Val reads each part's leading number, so a
    ''' null, empty or non-numeric part is 0. For example, "1.2.10" against "1.2.9" gives 1 at the
    ''' third part, and "1.2" against "1.2.0" gives 0.
    ''' </summary>
    Private Function CompareVersionStrings(ByVal a As String, ByVal b As String) As Integer
        Dim pa = If(a, "").Split("."c)
        Dim pb = If(b, "").Split("."c)
        For i = 0 To Math.Max(pa.Length, pb.Length) - 1
            Dim x As Double = If(i < pa.Length, Val(pa(i)), 0.0)
            Dim y As Double = If(i < pb.Length, Val(pb(i)), 0.0)
            If x <> y Then Return If(x < y, -1, 1)
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Restores data from the backup folder only when the register is in its sample-only state
    ''' checked below. Returns False only when an error escapes the outer handler.
    ''' </summary>
    Friend Function RestoreFromRecentBackup() As Boolean

        Try

            Dim Backuploc = clsGlobals.MySettings.XmlSettings.BackupLocation
            Dim sdfLoc = Path.GetDirectoryName(Application.StartupPath)
            Dim dt As DataTable = Nothing
            ' REG is filled in clsProductKey's constructor from Tbl_Register.
            dt = ProductKey.SearchDataSet.Tables(clsProductKey.RegisterTableName)
            If dt.Rows.Count = 1 Then
                ' Matches the one row by ID, Code and assessee name; a match means the register
                ' contains only this sample entry.
                Dim dr = dt.Select("(ID = 21) AND (Code = 'SA6857TK') AND (AssesseeName = 'SAMPLE ASSESSEE')")

                If dr.Count = 1 Then
                    ' Default used when no backup passes validation or listing the folder fails;
                    ' it is restored only if the file exists.
                    Dim lfile = Path.Combine(Backuploc, clsGlobals.SdfFileName)
                    Try
                        Dim dir As New DirectoryInfo(Backuploc)
                        Dim FileArr As FileInfo() = dir.GetFiles("*.sdf")
                        ' Newest first by LastWriteTime, so the first file that passes either
                        ' validator is the latest usable backup, which frmSettings.TakeARestore
                        ' then restores.
                        Dim SortedFiles = FileArr.OrderByDescending(Function(finf) finf.LastWriteTime)
                        If SortedFiles.Count > 0 Then
                            For Each finf In SortedFiles
                                Dim fname = finf.FullName
                                If clsGlobals.ValidateDbFileVER01(fname) OrElse clsGlobals.ValidateDbFileVER02(fname) Then
                                    lfile = finf.FullName
                                    Exit For
                                End If
                            Next
                        End If
                    Catch ex As Exception
                        lfile = Path.Combine(Backuploc, clsGlobals.SdfFileName)
                    End Try
                    If File.Exists(lfile) Then
                        Dim varErrMsg = ""
                        frmSettings.TakeARestore(lfile, varErrMsg)
                    End If
                End If
            End If

            Return True

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("SaveKeyAndShowMainForm: Restore from  clsGlobals.SdfFileName " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Return False
        Finally
        End Try

    End Function

    ''' <summary>
    ''' Queries WMI on the local machine (".") for Win32_Processor and uses only the first
    ''' processor's ProcessorId, turned into digits by ConvertToString.
    ''' </summary>
    Friend Function getCpuID() As String
        Dim strComputer As String = "."
        Dim objWMIService = Interaction.GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & strComputer & "\root\cimv2")
        Dim objItems = objWMIService.ExecQuery("Select * from Win32_Processor")
        Dim objItem As Object, ID As String

        ID = ""
        For Each objItem In objItems
            ID = ConvertToString((objItem.ProcessorId.ToString))
            Exit For
        Next
        ' An ID of two characters or fewer, including the empty string when no processor is
        ' returned, is replaced by a random digit string.
        If ID.Length <= 2 Then
            ID = getRandomNumString()
        End If
        ' Keeps only the last 12 characters; a 20-digit result loses its first 8.
        If ID.Length > 12 Then
            ID = ID.Substring(ID.Length - 12)
        End If

        Return ID
    End Function

    ''' <summary>
    ''' Keeps digits and replaces every other character with its decimal character code, so "A1"
    ''' becomes "651" and the output is never shorter than the input.
    ''' </summary>
    Private Function ConvertToString(ByVal Text As String) As String
        Dim c As Char
        Dim Result As String = ""
        For Each c In Text.ToCharArray
            If Char.IsDigit(c) Then
                Result &= c
            Else
                Result &= Asc(c).ToString
            End If
        Next

        Return Result

    End Function

    Private Function getRandomNumString() As String
        Dim seed As New Random()
        ' arr(12) declares 13 bytes. Each is written as its decimal value 0 to 255 without
        ' padding, so the string has 13 to 39 digits before getCpuID trims it.
        Dim arr(12) As Byte 'key
        Dim s As String = ""
        seed.NextBytes(arr)
        For Each ch In arr
            s = s & ch.ToString.Trim
        Next
        Return s
    End Function

    ''' <summary>
    ''' Shows the expiry balloon and blocks the caller for about eight seconds while still
    ''' processing messages.
    ''' </summary>
    Private Sub showExpiryNotification()
        Try
            With Me.NotifyIconExpiry
                .Visible = True
                .BalloonTipTitle = clsGlobals.GetVersionString() & " License has Expired !"
                .BalloonTipText = String.Format("{1}{0}Call 09000000001, 09000000002, 000 00000000", Environment.NewLine, "Dortaza easy to e-file ST3")
                .BalloonTipIcon = ToolTipIcon.Info
                .ShowBalloonTip(7900)
            End With
            ' Waits slightly longer than the 7900 ms balloon, so the tip is shown before the caller
            ' exits the message loop. Messages are handled meanwhile: under Mono the balloon is a
            ' window of this program, painted only by its own message loop.
            Dim waitEnd = Now.AddMilliseconds(8000)
            Do While Now < waitEnd
                Application.DoEvents()
                Thread.Sleep(50)
            Loop
            ' Hidden once shown, so that it is not removed at exit after the display has gone (Mono).
            NotifyIconExpiry.Visible = False
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("showExpiryNotification: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when a stored key passes KeyForm.fn_CheckKey for this machine's code.
    ''' Three cases end the program through Application.ExitThread after setting m_ProgramEnds: the
    ''' fixed cut-off time has passed, the first stored row carries EXPIRY_TAG, or no key matches
    ''' while four or more keys are stored. An empty key table, fewer than four unmatched keys, or
    ''' any error returns False, and ShowLicense then opens the key form.
    ''' </summary>
    Private Function IsProductActivated() As Boolean
        Try

            Dim dt As DataTable = Nothing
            dt = ProductKey.SearchDataSet.Tables(clsProductKey.KeyTableName)
            Dim MachineCode = getCpuID()
            Dim ProductKeyAccepted As Boolean

            ' Past the fixed cut-off, the stored keys are replaced by one expiry row, using the
            ' argument order described at SaveKeyAndShowMainForm with EXPIRY_TAG as Description.
            ' Because the table was just emptied, that row gets ID 1 and is the first row the tag
            ' check reads on later starts. Failures here are ignored.
            If Now > New Date(2018, 3, 15, 23, 59, 59) Then
                Me.Hide()
                showExpiryNotification()

                If dt.Rows.Count > 0 Then
                    Try
                        ProductKey.DeleteAllFromDb()
                        ProductKey.SaveToDb("", False, Now, Environment.OSVersion.VersionString, Environment.MachineName, Environment.UserName, clsGlobals.GetVersionString(), EXPIRY_TAG)
                        ProductKey.ReFillDataset()
                    Catch ex As Exception

                    End Try
                End If
                m_ProgramEnds = True
                Application.ExitThread()
                Return False
            End If

            If dt.Rows.Count > 0 Then

                ' Trimmed before comparing, so surrounding spaces stored with the tag still match.
                If dt.Rows(0).Item("Description").ToString.Trim.Equals(EXPIRY_TAG) Then  'The first saved one
                    Me.Hide()
                    showExpiryNotification()
                    m_ProgramEnds = True
                    Application.ExitThread()
                    Return False
                End If

                ProductKeyAccepted = False
                ' Rows come in ID order; the loop stops at the first key accepted for MachineCode.
                For Each dr As DataRow In dt.Rows
                    Dim productK As String = dr("pKey").ToString.Trim
                    If KeyForm.fn_CheckKey(MachineCode, productK) Then
                        ProductKeyAccepted = True
                        Exit For
                    End If
                Next
                ' With four or more stored keys and none matching this machine, a limit message is
                ' shown and the program is ended.
                If Not ProductKeyAccepted AndAlso dt.Rows.Count >= 4 Then
                    ProductKeyAccepted = False
                    MessageBox.Show("The maximum connection limit has been reached.", "Dortaza", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    m_ProgramEnds = True
                    Application.ExitThread()
                    Return False
                ElseIf ProductKeyAccepted Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If

        Catch ex As Exception
            MsgBox("Error in IsProductActivated () " & Err.Description)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Auto-property shared by the licence and restore methods; it is Nothing until ShowLicense
    ''' assigns it.
    ''' </summary>
    Private Property ProductKey As clsProductKey


    ''' <summary>
    ''' Process.Start with a URL hands it to the system's default handler; any failure gives False.
    ''' </summary>
    Public Shared Function VisitHomePage() As Boolean
        Try
            Dim linkToClick = "http://www.softwarehome.example"
            System.Diagnostics.Process.Start(linkToClick)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Behaves like VisitHomePage for whatever target is passed in.
    ''' </summary>
    Public Shared Function VisitLink(ByVal link As String) As Boolean
        Try
            Dim linkToClick = link
            System.Diagnostics.Process.Start(linkToClick)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        VisitHomePage()
    End Sub

    ''' <summary>
    ''' Shows the update balloon only when UpdateResult is a clsbgChkUpdateParam whose Code is at
    ''' least 1. A missing result, another type, or a Code of 0 or below shows nothing, and errors
    ''' are swallowed.
    ''' </summary>
    Private Sub UpdateChecker_CheckingCompleted(ByVal Sender As Object, ByVal Code As Integer) Handles UpdateChecker.CheckingCompleted
        Try
            Dim mUpdateParam = TryCast(UpdateChecker.UpdateResult, clsbgChkUpdateParam)
            If mUpdateParam Is Nothing OrElse mUpdateParam.Code < 1 Then
            Else
                showUpdationNotification("Dortaza easy to e-file ST3", mUpdateParam.Mesg & Environment.NewLine & "Click here to visit website and download.")

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UpdateNowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateNowToolStripMenuItem.Click
        VisitLink("http://softwarehome.example/downloads.php")
    End Sub

    Private Sub DownloadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadToolStripMenuItem.Click
        VisitLink("http://softwarehome.example/Softwares/downloads/Dortaza%20easy%20to%20e-file%20ST3.msi")
    End Sub

    ''' <summary>
    ''' Opens the installer link first, then the downloads page.
    ''' </summary>
    Private Sub NotifyUpdation_BalloonTipClicked(sender As Object, e As EventArgs) Handles NotifyUpdation.BalloonTipClicked
        VisitLink("http://softwarehome.example/Softwares/downloads/Dortaza%20easy%20to%20e-file%20ST3.msi")
        VisitLink("http://softwarehome.example/downloads.php")
    End Sub

    ''' <summary>
    ''' Unlike showExpiryNotification, this returns at once and leaves the icon visible; the default
    ''' timeout is 17900 ms.
    ''' </summary>
    Private Sub showUpdationNotification(ByVal pTitle As String, pText As String, Optional pTimeOut As Integer = 17900, Optional pIcon As ToolTipIcon = ToolTipIcon.Info)
        Try
            With Me.NotifyUpdation
                .Visible = True
                .BalloonTipTitle = pTitle
                .BalloonTipText = pText
                .BalloonTipIcon = pIcon
                .ShowBalloonTip(pTimeOut)
            End With
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("showUpdationNotification: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Wraps the licence database. The constructor opens one connection that stays open for the
    ''' object's life, prepares the insert, update, delete and two select commands on it, and fills
    ''' the DataSet; every later call reuses that connection.
    ''' </summary>
    Private Class clsProductKey

        ''' <summary>
        ''' These are table names inside the DataSet, not in the database: KEY holds Table_Service
        ''' rows and REG holds Tbl_Register rows.
        ''' </summary>
        Friend Const KeyTableName As String = "KEY"
        Friend Const RegisterTableName As String = "REG"
        Private conCompact As New SqlCeConnection
        Private cmdCompactInsert As New SqlCeCommand
        Private cmdCompactUpdate As New SqlCeCommand
        Private cmdCompactDelete As New SqlCeCommand
        Private cmdCompactSearch As New SqlCeCommand
        Private CmdTbl_Register As New SqlCeCommand

        Private adpSearch As SqlCeDataAdapter
        Private adpRegister As SqlCeDataAdapter

        ''' <summary>
        ''' Exposed as the same instance through SearchDataSet, so callers index its tables directly
        ''' and see what ReFillDataset reloads.
        ''' </summary>
        Private m_DataSet As New DataSet
        Friend ReadOnly Property SearchDataSet As DataSet
            Get
                Return m_DataSet
            End Get
        End Property

        ''' <summary>
        ''' Clear empties every table in the DataSet but keeps the tables, then both are filled
        ''' again, bringing the in-memory copy in line with the database after a rewrite.
        ''' </summary>
        Friend Function ReFillDataset() As Boolean

            SearchDataSet.Clear()

            adpSearch.Fill(SearchDataSet, KeyTableName)
            adpRegister.Fill(SearchDataSet, RegisterTableName)
            Return True

        End Function

        ''' <summary>
        ''' If opening or filling throws, a message is shown and the object is still created,
        ''' possibly without adapters or tables. IsProductActivated and RestoreFromRecentBackup then
        ''' fail inside their own handlers.
        ''' </summary>
        Public Sub New(ByVal ConnectionString As String)

            Try
                If conCompact.State <> ConnectionState.Closed Then conCompact.Close()
                conCompact.ConnectionString = ConnectionString
                conCompact.Open()

                With cmdCompactInsert
                    'Indicate Query for insertion
                    .CommandText = "INSERT INTO Table_Service " & _
                      "(ID, pKey, pKeyAccepted, PDate, Description, MachineCode, MachineInfo, Tag, Comments)" & _
                      "VALUES (@ID,@pKey,@pKeyAccepted,@PDate,@Description, @MachineCode, @MachineInfo, @Tag, @Comments)"
                    'Create command parameter..
                    .Parameters.Add("@ID", SqlDbType.BigInt)
                    .Parameters.Add("@pKey", SqlDbType.NVarChar)
                    .Parameters.Add("@pKeyAccepted", SqlDbType.Bit)
                    .Parameters.Add("@PDate", SqlDbType.DateTime)
                    .Parameters.Add("@Description", SqlDbType.NVarChar)
                    .Parameters.Add("@MachineCode", SqlDbType.NVarChar)
                    .Parameters.Add("@MachineInfo", SqlDbType.NVarChar)
                    .Parameters.Add("@Tag", SqlDbType.NVarChar)
                    .Parameters.Add("@Comments", SqlDbType.NVarChar)
                    'Associate command with connection
                    .Connection = conCompact
                End With
                With cmdCompactUpdate
                    .CommandText = " UPDATE Table_Service " &
                                 " SET pKey = @pKey, pKeyAccepted = @pKeyAccepted, PDate = @PDate, Description = @Description," &
                                 " MachineCode = @MachineCode, MachineInfo = @MachineInfo, Tag = @Tag, Comments = @Comments " &
                                 " Where ID = @ID"

                    'Create command parameter..
                    .Parameters.Add("@ID", SqlDbType.BigInt)
                    .Parameters.Add("@pKey", SqlDbType.NVarChar)
                    .Parameters.Add("@pKeyAccepted", SqlDbType.Bit)
                    .Parameters.Add("@PDate", SqlDbType.DateTime)
                    .Parameters.Add("@Description", SqlDbType.NVarChar)
                    .Parameters.Add("@MachineCode", SqlDbType.NVarChar)
                    .Parameters.Add("@MachineInfo", SqlDbType.NVarChar)
                    .Parameters.Add("@Tag", SqlDbType.NVarChar)
                    .Parameters.Add("@Comments", SqlDbType.NVarChar)
                    'Associate command with connection
                    .Connection = conCompact
                End With
                With cmdCompactDelete
                    .CommandText = "DELETE FROM Table_Service"
                    .Connection = conCompact
                End With

                ' ORDER BY ID makes Rows(0) of KEY the row with the lowest ID, which
                ' IsProductActivated checks for EXPIRY_TAG.
                With cmdCompactSearch
                    .CommandText = "SELECT ID, pKey, pKeyAccepted, PDate, Description, MachineCode, MachineInfo, Tag, Comments" &
                        " FROM Table_Service " &
                        " ORDER BY ID;"
                    .Connection = conCompact
                End With
                With CmdTbl_Register
                    .CommandText = "SELECT  ID, Code, AssesseeName, STCNo, PremisesCode, Status, Comments, Description, Created, Modified, OpeningBalance, ClosingBalance " &
                        " FROM Tbl_Register" &
                        " ORDER BY ID"

                    .Connection = conCompact
                End With

                'Inti the Data Adapter using command
                adpSearch = New SqlCeDataAdapter(cmdCompactSearch)
                ' With AcceptChangesDuringFill set to False, the loaded rows keep the Added row
                ' state rather than Unchanged.
                adpSearch.AcceptChangesDuringFill = False
                adpSearch.Fill(SearchDataSet, KeyTableName)

                adpRegister = New SqlCeDataAdapter(CmdTbl_Register)
                adpRegister.AcceptChangesDuringFill = False

                adpRegister.Fill(SearchDataSet, RegisterTableName)

            Catch ex As Exception
                MessageBox.Show(" Product " & ex.Message)
            End Try

        End Sub

        ''' <summary>
        ''' COALESCE makes an empty table yield 1, while existing IDs 1, 2 and 3 give 4. The table
        ''' name is placed straight into the SQL text, and here only Table_Service is passed.
        ''' </summary>
        Public Function getNextID(ByVal Table As String) As Long
            Dim Query As String = String.Format("SELECT COALESCE (MAX(ID), 0) + 1 AS ID FROM {0}", Table)
            Dim sqlCommand As SqlCeCommand
            Dim result As Integer

            sqlCommand = New SqlCeCommand(Query, conCompact)
            result = sqlCommand.ExecuteScalar()
            Return result
        End Function

        ''' <summary>
        ''' Runs a scalar query and returns its value as a number. String.Format with no arguments
        ''' still parses braces, so the query text must not contain unescaped braces.
        ''' </summary>
        Friend Function getRowCount(ByVal Query As String) As Long
            Dim qry As String = String.Format(Query)
            Dim sqlCommand As SqlCeCommand
            Dim result As Integer

            sqlCommand = New SqlCeCommand(qry, conCompact)
            result = sqlCommand.ExecuteScalar()
            Return result
        End Function

        ''' <summary>
        ''' Removes every Table_Service row in one transaction. On failure a message is shown, the
        ''' transaction is rolled back and False is returned.
        ''' </summary>
        Friend Function DeleteAllFromDb() As Boolean
            Dim tx As SqlCeTransaction = Nothing
            Try
                tx = conCompact.BeginTransaction
                With cmdCompactDelete
                    .Transaction = tx
                    .ExecuteNonQuery()
                    tx.Commit()
                    Return True

                End With
            Catch ex As Exception
                If Debugger.IsAttached Then
                    MsgBox("Saving failed." & ex.Message)
                Else
                    MessageBox.Show("Verification reset failed.", "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
                tx.Rollback()
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Inserts one Table_Service row inside a transaction, taking its ID from getNextID as the
        ''' current maximum plus one. On failure the exception text goes to ErrorMsg, the insert is
        ''' rolled back and False is returned; callers that omit ErrorMsg lose the text.
        ''' </summary>
        Friend Function SaveToDb(ByVal pKey As String, ByVal pKeyAccepted As Boolean, ByVal PDate As Date, ByVal pMachineCode As String, ByVal pMachineInfo As String, ByVal pTag As String _
                                 , ByVal pComments As String, Optional ByVal pDescription As String = "", Optional ByRef ErrorMsg As String = "") As Boolean
            Dim tx As SqlCeTransaction = Nothing
            Try

                Try
                    tx = conCompact.BeginTransaction

                    With cmdCompactInsert
                        .Transaction = tx
                        .Parameters("@ID").Value = getNextID("Table_Service")

                        'For each parameter we created, set the value..
                        .Parameters("@pKey").Value = pKey
                        .Parameters("@pKeyAccepted").Value = pKeyAccepted
                        .Parameters("@PDate").Value = PDate
                        .Parameters("@MachineCode").Value = pMachineCode
                        .Parameters("@MachineInfo").Value = pMachineInfo
                        .Parameters("@Tag").Value = pTag
                        .Parameters("@Comments").Value = pComments
                        .Parameters("@Description").Value = pDescription
                        'Execute Query 
                        .ExecuteNonQuery()
                    End With
                    tx.Commit()
                    Return True
                Catch ex As Exception
                    ErrorMsg = ex.Message

                    'Something went wrong fire rollback
                    tx.Rollback()
                    Return False

                End Try

            Finally
            End Try

        End Function

    End Class

End Class
