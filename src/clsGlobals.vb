' Shared application-wide constants and helpers: fixed names, version numbers, a settings object
' loaded once, and routines that back up and restore the SQL Server Compact database. BackUpDbFile
' copies the whole live .sdf file into a chosen folder, while BackUpClientDataToFile hands a
' DataSet to clsST3Data to write. RestoreDatabase works the other way. It probes a backup file
' with ValidateDbFileVER01 and then ValidateDbFileVER02 to learn which connection string opens it,
' reads register rows whose codes are not already in the live database, and passes them to
' clsRegister for bulk insert. Both backup routines share one timestamped naming scheme that
' avoids collisions.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Data.SqlServerCe

Public Class clsGlobals
    Public Const PROJECT_NAME As String = "Dortaza easy to e-file ST3"
    Friend Const DORTAZA_FILES_FOLDER_NAME As String = "Dortaza ST3 Data"
    Friend Const DORTAZA_FILES_FOLDER_INFO As String = "Dortaza ST3 Data document folder"


    '#########################################################################################
    'BackUpClientData
    '#########################################################################################
    Friend Const DORTAZA_CLIENT_BACKUPFILENAME As String = "ST3Client.sdf"

    '#########################################################################################
    'Application Node lock V3
    '01.Occupants             - 4 User
    '#########################################################################################
    Friend Const MAXIMUM_USER_COUNT As Integer = 4
    Friend Const MAXIMUM_USER_COUNT_ERROR_MSG As String = "The maximum connection limit has been reached."


    '#########################################################################################
    ' URL Links
    '#########################################################################################
    Private Const m_CONST_ACES_LOGIN_PAGE_URL As String = "https://www.aces.gov.in/STASE/switch.do?prefix=/ui/jsp/common&page=/loginpage.do"
    Private Const m_CONST_ACES_ECHALLAN_PAGE_URL As String = "https://cbec-easiest.gov.in/EST/InputPageForEPaymentServlet"
    '#########################################################################################
    ' URL Links
    '#########################################################################################


    '/// Application code expiry date (month/day/year):
    Friend Const EXPIRY_YEAR As Integer = 2018
    Friend Const EXPIRY_MONTH As Integer = 3
    Friend Const EXPIRY_DAY As Integer = 15

    ''' <summary>
    ''' These three constants feed VersionMajor, VersionMinor and VersionPrivate, and through them
    ''' GetVersionString; they are separate from the assembly metadata version read by
    ''' GetAssemblyVersion.
    ''' </summary>
    Private Const m_VersionMajor As Integer = 17
    Private Const m_VersionMinor As Integer = 3
    Private Const m_VersionPrivate As Integer = 15

    ''' <summary>
    ''' Resolved once, when the class is first touched, against the folder holding the running
    ''' executable, so the help file is expected beside the program.
    ''' </summary>
    Private Shared m_HelpFileName As String = System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "Help.rtf")
    ''' <summary>
    ''' The live database is looked for in the executable's folder; BackUpDbFile and RestoreDatabase
    ''' both build paths from this and SdfFileName.
    ''' </summary>
    Private Shared m_DatabaseFolder As String = System.Windows.Forms.Application.StartupPath
    ''' <summary>
    ''' A bare file name with no folder; callers combine it with DatabaseFolder where they need a
    ''' full path.
    ''' </summary>
    Private Shared m_SdfFileName As String = "SLDMMXIV.sdf"


#Region "CommonVariables"
    ''' <summary>
    ''' Shared by every caller through MySettings; ValidatekBackupFile reads its backup location
    ''' from here.
    ''' </summary>
    Private Shared m_MySettings As clsSettings
#End Region

    ''' <summary>
    ''' Runs once, before the first use of any shared member, so MySettings is already loaded when
    ''' any helper below reads it. If clsSettings.Load throws, the type fails to initialise and
    ''' every later access to clsGlobals throws as well.
    ''' </summary>
    Shared Sub New()
        m_MySettings = clsSettings.Load()
    End Sub

    Public Shared ReadOnly Property VersionMajor() As Integer
        Get
            Return m_VersionMajor
        End Get
    End Property

    Public Shared ReadOnly Property VersionMinor() As Integer
        Get
            Return m_VersionMinor
        End Get
    End Property

    Public Shared ReadOnly Property VersionPrivate() As Integer
        Get
            Return m_VersionPrivate
        End Get
    End Property

    ''' <summary>
    ''' Each part is padded to two digits, e.g. 17, 3 and 15 give "17.03.15". PadLeft never
    ''' truncates, so 100 would stay three digits. Returns "" if formatting fails.
    ''' </summary>
    ''' <summary>
    ''' The first number in typed text, with its minus sign and decimals and without group
    ''' commas: "Rs. 2,000.40" gives 2000.4, "-5x" gives -5, and text without digits gives 0.
    ''' </summary>
    Friend Shared Function FirstNumberIn(ByVal Text As String) As Double
        ' Only the first matching run is taken, and Val then parses the text with its commas
        ' removed, so "1,2,3" matches whole and becomes 123.
        Return Val(System.Text.RegularExpressions.Regex.Match(Text, "-?[0-9][0-9,]*(\.[0-9]+)?").Value.Replace(",", ""))
    End Function

    Public Shared Function GetVersionString() As String

        Dim VersionString As String = ""
        Try
            VersionString = VersionMajor.ToString.PadLeft(2, "0"c) & "." & VersionMinor.ToString.PadLeft(2, "0"c) & "." & VersionPrivate.ToString.PadLeft(2, "0"c)
            Return VersionString
        Catch exp As Exception
        End Try
        Return VersionString
    End Function

    ''' <summary>
    ''' Reads the version recorded in the executing assembly's metadata, which need not match the
    ''' constant-based version above; returns Nothing if reflection throws.
    ''' </summary>
    Public Shared Function GetAssemblyVersion() As Version
        Dim myVersion As Version = Nothing
        Try

            Dim MyAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly
            Dim MyAssemblyName As System.Reflection.AssemblyName = MyAssembly.GetName
            myVersion = MyAssemblyName.Version
        Catch ex As Exception
            Return myVersion
        End Try
        Return myVersion
    End Function

    Public Shared ReadOnly Property CONST_ACES_LOGIN_PAGE_URL() As String
        Get
            Return m_CONST_ACES_LOGIN_PAGE_URL
        End Get
    End Property
    Public Shared ReadOnly Property CONST_ACES_ECHALLAN_PAGE_URL() As String
        Get
            Return m_CONST_ACES_ECHALLAN_PAGE_URL
        End Get
    End Property


    Public Shared ReadOnly Property HelpFileName() As String
        Get
            Return m_HelpFileName
        End Get
    End Property

    Friend Shared ReadOnly Property DatabaseFolder() As String
        Get
            Return m_DatabaseFolder
        End Get
    End Property

    Friend Shared ReadOnly Property SdfFileName() As String
        Get
            Return m_SdfFileName
        End Get
    End Property

    Public Shared ReadOnly Property MySettings() As clsSettings
        Get
            Return clsGlobals.m_MySettings
        End Get
    End Property

    ''' <summary>
    ''' Wraps clsChangeFolderIcon so callers get a simple success flag: any exception from
    ''' constructing it or from CreateFolderIcon is swallowed and reported as False. The two
    ''' optional string flags are passed through unchanged.
    ''' </summary>
    Friend Shared Function SET_FOLDER_ICON(ByVal folderName As String, ByVal iconFile As String, ByVal InfoTip As String, Optional ByVal sNoSharing As String = "0", Optional ByVal sConfirmFileOp As String = "1") As Boolean
        Try
            Dim fi As New SetFolderIcon.clsChangeFolderIcon(folderName)
            fi.CreateFolderIcon(iconFile, 0, InfoTip, sNoSharing, sConfirmFileOp)
            fi = Nothing
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function


    Public Shared ReadOnly Property DataIconFile() As String
        Get
            Return m_DataIconFile
        End Get
    End Property


    ''' <summary>
    ''' Declared after its property, but it is still initialised with the other shared fields before
    ''' the shared constructor body runs, so DataIconFile never reads it unset.
    ''' </summary>
    Private Shared m_DataIconFile As String = Path.Combine(System.Windows.Forms.Application.StartupPath, "DortazaFile.ico")

    ''' <summary>
    ''' Opens the File with Windows Explorer
    ''' </summary>
    ''' <param name="fileFullPath"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function OpenFileSelectedInExplorer(ByVal fileFullPath As String) As Boolean
        Try
            ' The /select, switch makes Explorer open the folder containing the file with that
            ' file highlighted. True only means the process started; Explorer does not report back
            ' whether the path existed.
            Call System.Diagnostics.Process.Start("Explorer.exe", "/select," + fileFullPath)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Backs up the currently open database file (*.sdf) to a user-specified location
    ''' </summary>
    ''' <param name="dest"></param>
    ''' <param name="Msg"></param>
    ''' <param name="openInExplorer"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function BackUpDbFile(ByVal dest As String, ByRef Msg As String, Optional ByVal openInExplorer As Boolean = False) As Boolean

        Try
            ' dest arrives as a folder. Appending the database file name gives a template whose
            ' directory, base name and extension are split apart below.
            dest = Path.Combine(dest, Path.GetFileName(SdfFileName))
            Dim destDir As String = Path.GetDirectoryName(dest)
            Dim fname As String = Path.GetFileNameWithoutExtension(dest)
            Dim fext As String = Path.GetExtension(dest)

            Dim destFileName As String
            Dim Index As Integer = 1

            ' The first candidate puts a local timestamp between the base name and the extension,
            ' e.g. SLDMMXIV, then the stamp, then .sdf. hh is a 12-hour clock, so the AM/PM
            ' designator from tt is what keeps morning and evening backups apart.
            destFileName = Path.Combine(destDir, fname & Now.ToString(" yyyy-MM-dd hh-mm-ss tt") & fext)

            ' Loops until an unused name is found, because CopyFile below is called without
            ' overwrite and would fail on an existing file. Retries use a slightly different
            ' pattern, with two spaces between date and time and a space before the counter. Now
            ' is re-read on each pass, and the first retry appends 2.
            While My.Computer.FileSystem.FileExists(destFileName)
                Index = Index + 1
                destFileName = Path.Combine(destDir, fname & Now.ToString(" yyyy-MM-dd  hh-mm-ss tt ") & Index.ToString.Trim & fext)
            End While
            dest = destFileName

            ' The copy source is rebuilt from DatabaseFolder and SdfFileName rather than taken
            ' from a parameter.
            Dim source As String = Path.Combine(clsGlobals.DatabaseFolder, Path.GetFileName(clsGlobals.SdfFileName))
            My.Computer.FileSystem.CopyFile(source, dest)
            If openInExplorer Then
                OpenFileSelectedInExplorer(dest)
            End If
            Return True
        Catch ex As Exception
            ' Msg is written only on failure; on success it keeps whatever the caller passed in.
            Msg = ex.Message
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Backs Up client data in the Database to a file for Easy Transfer
    ''' </summary>
    ''' <param name="SearchDataSet">Data To be Restored</param>
    ''' <param name="dest">Backup File</param>
    ''' <param name="Msg">Error Message</param>
    ''' <param name="openInExplorer"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function BackUpClientDataToFile(ByVal SearchDataSet As DataSet, ByVal dest As String, ByRef Msg As String, Optional ByVal openInExplorer As Boolean = False) As Boolean

        Try
            ' Unlike BackUpDbFile, dest here is already a full file path. Its folder, base name
            ' and extension are reused to build the same timestamped, collision-free name.
            Dim destDir As String = Path.GetDirectoryName(dest)
            Dim fname As String = Path.GetFileNameWithoutExtension(dest)
            Dim fext As String = Path.GetExtension(dest)

            Dim destFileName As String
            Dim Index As Integer = 1

            destFileName = Path.Combine(destDir, fname & Now.ToString(" yyyy-MM-dd hh-mm-ss tt") & fext)

            While My.Computer.FileSystem.FileExists(destFileName)
                Index = Index + 1
                destFileName = Path.Combine(destDir, fname & Now.ToString(" yyyy-MM-dd  hh-mm-ss tt ") & Index.ToString.Trim & fext)
            End While
            dest = destFileName

            ' clsST3Data.BackUpClientDatabase does the actual writing of the DataSet to the new
            ' file. A False from it is passed straight back, and Explorer is opened only after it
            ' succeeds.
            If clsST3Data.BackUpClientDatabase(dest, SearchDataSet) = True Then
                If openInExplorer Then
                    OpenFileSelectedInExplorer(dest)
                End If
            Else
                Return False
            End If

            Return True


        Catch ex As Exception
            ' Exceptions are shown in a message box only when a debugger is attached; otherwise
            ' the caller sees just False.
            If System.Diagnostics.Debugger.IsAttached Then
                System.Windows.Forms.MessageBox.Show(String.Format("Error on clsGlobals.BackUpClientDataToFile : {0}{1}{0}{2}", System.Environment.NewLine, ex.Message, ex.StackTrace))
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Validates Backup File
    ''' </summary>
    ''' <param name="BackUpFileName">Backup File</param>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Public Shared Function ValidatekBackupFile(ByRef BackUpFileName As String, Optional ByVal showMessage As Boolean = False) As Boolean
        Dim strb As New Text.StringBuilder
        Try
            ' The backup folder comes from the shared settings that the shared constructor loads.
            Dim bFolder As String = clsGlobals.MySettings.XmlSettings.BackupLocation
            Dim bFileFullPath As String = ""
            If Not System.IO.Directory.Exists(bFolder) Then
                strb.AppendLine("Backup Directory '" & bFolder & "' is not exists !")
                If showMessage Then System.Windows.Forms.MessageBox.Show(strb.ToString())
                Return False
            End If
            ' Only the folder is checked. The combined path is handed back through the ByRef
            ' parameter whether or not the backup file exists there, and the function then returns
            ' True.
            bFileFullPath = System.IO.Path.Combine(clsGlobals.MySettings.XmlSettings.BackupLocation, DORTAZA_CLIENT_BACKUPFILENAME)
            BackUpFileName = bFileFullPath

        Catch ex As Exception
            strb.AppendLine(ex.Message)
            If showMessage Then System.Windows.Forms.MessageBox.Show(strb.ToString())
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Opening a connection is the test: a missing file, a wrong format or a password the file does
    ''' not accept all raise an exception, which becomes False. RestoreDatabase uses this and
    ''' ValidateDbFileVER02 to tell which of two connection strings opens a given backup.
    ''' </summary>
    Public Shared Function ValidateDbFileVER01(ByVal DbFileName As String) As Boolean
        Dim dbCn As New SqlCeConnection
        Try
            dbCn.ConnectionString = _createConnectionStringVER01(DbFileName)
            dbCn.Open()
            Return True

        Catch ex As Exception
            Return False

        Finally
            Try
                If dbCn IsNot Nothing Then
                    If dbCn.State <> ConnectionState.Closed Then
                        dbCn.Close()
                    End If
                    dbCn = Nothing
                End If
            Catch ex As Exception
                'unhandled as called at finally
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Same probe as ValidateDbFileVER01, but with the connection string built by
    ''' clsST3Data._createConnectionString, which RestoreDatabase also uses for the live database.
    ''' </summary>
    Public Shared Function ValidateDbFileVER02(ByVal DbFileName As String) As Boolean
        Dim dbCn As New SqlCeConnection
        Try
            dbCn.ConnectionString = clsST3Data._createConnectionString(DbFileName)
            dbCn.Open()
            Return True

        Catch ex As Exception
            Return False

        Finally
            Try
                If dbCn IsNot Nothing Then
                    If dbCn.State <> ConnectionState.Closed Then
                        dbCn.Close()
                    End If
                    dbCn = Nothing
                End If
            Catch ex As Exception
                'unhandled as called at finally
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Builds the connection string for the layout probed by ValidateDbFileVER01. A Nothing file
    ''' name makes Trim throw; that is caught and shown in a message box, and an empty string is
    ''' returned.
    ''' </summary>
    Private Shared Function _createConnectionStringVER01(ByVal SdfFullFileName As String) As String
        Try
            Dim ConnectionString As String = ""
            ConnectionString = "Data Source=" & SdfFullFileName.Trim & ";Password=YOUR_DB_PASSWORD;Encryption Mode=Engine Default;"
            Return ConnectionString
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("create Cn Str VER01 " & ex.Message)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Restores Database
    ''' </summary>
    ''' <param name="DbFileName">BackUpFileName</param>
    ''' <param name="Msg">Inserted Rows</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function RestoreDatabase(ByVal DbFileName As String, ByRef Msg As String) As Boolean
        Dim connection As String
        Dim BackUpCn As New SqlCeConnection
        Dim BackupCmd As SqlCeCommand

        Dim da As SqlCeDataAdapter
        Dim DataToBeRestored As New DataSet
        Dim CurrentTranscation As SqlCeTransaction = Nothing
        Dim HeaderType As Integer = 0

        Try

            ' The VER01 connection string is tried first. HeaderType records which string worked
            ' and later selects both the SELECT and the bulk-save method. A file that neither
            ' string opens raises the exception below, which the outer Catch shows in a message
            ' box.
            If ValidateDbFileVER01(DbFileName) = True Then
                connection = _createConnectionStringVER01(DbFileName)
                HeaderType = 1
                BackUpCn.ConnectionString = connection
            ElseIf ValidateDbFileVER02(DbFileName) = True Then
                connection = clsST3Data._createConnectionString(DbFileName)
                BackUpCn.ConnectionString = connection
                HeaderType = 2
            Else
                Throw New Exception("Invalid database file pw unknown.")
            End If

            BackUpCn.Open()
            BackupCmd = BackUpCn.CreateCommand
            ' The register is bound to the live database, so its existing codes can be read and
            ' restored rows written into it.
            Dim Register As New clsRegister(clsST3Data._createConnectionString(clsGlobals.SdfFileName))

            Try
                ' Codes already in the live register are excluded from the read, so rows whose
                ' Code already exists there are not taken from the backup.
                Dim NotIncludedInBackUp As List(Of String) = Register.getCustomerCodeArray()
                ' An empty list would produce NOT IN (), which SQL rejects. Adding one empty
                ' string keeps the list valid and excludes only rows whose Code is empty.
                If NotIncludedInBackUp.Count = 0 Then
                    NotIncludedInBackUp.Add("")
                End If
                ' Each code becomes its own parameter (@Code0, @Code1, ...) on BackupCmd. The
                ' returned placeholder list is spliced into the SQL text, so no code value is
                ' concatenated into the query.
                Dim BackUpParamString As String = AddArrayParameters(BackupCmd, NotIncludedInBackUp.ToArray, "Code")

                If HeaderType = 1 Then


                    ' In layout 1 the register data lives in Tbl_Register alone, so the whole
                    ' table minus the excluded codes is read and passed as one DataTable to
                    ' BulkSaveToDb.
                    Dim commandText As String = String.Format("SELECT * FROM Tbl_Register WHERE Code NOT IN ({0})", BackUpParamString)

                    ''/// Start a local transaction
                    CurrentTranscation = BackUpCn.BeginTransaction()
                    ''/// Assign transaction object for a pending local transaction

                    BackupCmd.Transaction = CurrentTranscation

                    ' The transaction is begun and attached to the command before its text is set,
                    ' so the fill below reads within it. It is committed only after the bulk save
                    ' succeeds.
                    BackupCmd.CommandText = commandText

                    da = New SqlCeDataAdapter(BackupCmd)
                    ' Fill creates Tables(0) from the query result; zero matching rows still give
                    ' a table with the selected columns.
                    da.Fill(DataToBeRestored)
                    Dim insertedRows As Integer = 0
                    '// Do the inserting of rows in bulk

                    Register.BulkSaveToDb(DataToBeRestored.Tables(0), insertedRows)
                    ' Msg is overwritten with the count that BulkSaveToDb reports through its
                    ' ByRef argument, e.g. "3 row(s) restored."
                    Msg = String.Format("{0} row(s) restored.", insertedRows)
                Else

                    Dim commandText As String
                    ' Layout 2 splits register and address data. The inner join returns one row
                    ' per address, so registers with no address row are not read. Address columns
                    ' whose names clash with register columns get Address-prefixed aliases so both
                    ' sets fit one table.
                    Dim TempCmd As String = "SELECT Tbl_Register.ID, Tbl_Register.Code, Tbl_Register.AssesseeName, Tbl_Register.STCNo, Tbl_Register.PremisesCode, Tbl_Register.Constitution, Tbl_Register.Status, " & _
                               " Tbl_Register.Comments, Tbl_Register.Description, Tbl_Register.Created, Tbl_Register.Modified, Tbl_Register.OpeningBalance, Tbl_Register.ClosingBalance," & _
                               " Tbl_Address.ID AS AddressID, Tbl_Address.RegisterID, Tbl_Address.AddressLine1, Tbl_Address.AddressLine2, Tbl_Address.PIN, Tbl_Address.Phone, " & _
                               " Tbl_Address.Commissionerate, Tbl_Address.Division, Tbl_Address.Range, Tbl_Address.Status AS AddressStatus, Tbl_Address.Comment, " & _
                               " Tbl_Address.Description AS AddressDescription, Tbl_Address.Created AS AddressCreated, Tbl_Address.Modified AS AddressModified" & _
                               " FROM Tbl_Register INNER JOIN Tbl_Address ON Tbl_Register.ID = Tbl_Address.RegisterID"

                    ' The NOT (... IN ...) form excludes the same codes as layout 1's NOT IN.
                    commandText = String.Format(TempCmd & " WHERE (NOT (Tbl_Register.Code IN ({0})))", BackUpParamString)
                    ''/// Start a local transaction
                    CurrentTranscation = BackUpCn.BeginTransaction()
                    ''/// Assign transaction object for a pending local transaction
                    BackupCmd.Transaction = CurrentTranscation

                    BackupCmd.CommandText = commandText

                    da = New SqlCeDataAdapter(BackupCmd)
                    da.Fill(DataToBeRestored)
                    Dim insertedRows As Integer = 0

                    '// Do the inserting of rows in bulk
                    Register.BulkSaveToDbVER02(DataToBeRestored, insertedRows)
                    ' Unlike layout 1, the whole DataSet rather than a single table goes to
                    ' BulkSaveToDbVER02, and the count it reports becomes Msg.
                    Msg = String.Format("{0} row(s) restored.", insertedRows)

                End If
                ' Commit is reached only when reading and the bulk save both succeeded.
                CurrentTranscation.Commit()
            Catch ex As Exception
                ' CurrentTranscation is still Nothing if the failure happened before
                ' BeginTransaction, e.g. while reading the live customer codes, so Rollback is
                ' guarded.
                If Not CurrentTranscation Is Nothing Then
                    CurrentTranscation.Rollback()
                End If
                ' Inner failures come back through Msg and False with no message box. Only
                ' failures outside this block, such as a backup that neither connection string
                ' opens, reach the outer Catch.
                Msg = ex.Message
                Return False
            End Try


            Return True


        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("RestoreDatabase " & ex.Message, "eMsg", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            Return False
        Finally
            ' The backup connection is closed here on every path, including the Returns inside the
            ' nested Try.
            Try
                If BackUpCn IsNot Nothing Then
                    If BackUpCn.State <> ConnectionState.Closed Then
                        BackUpCn.Close()
                    End If
                    BackUpCn = Nothing
                End If
            Catch ex As Exception
                'unhandled as called at finally
            End Try
        End Try
    End Function

    Private Shared Function AddArrayParameters(ByVal sqlCommand As SqlCeCommand, ByVal pArray() As String, ByVal ParamName As String) As String
        Try
            ' VB array bounds are inclusive, so this array has pArray.Length + 1 slots. The last
            ' slot stays Nothing and is joined as an empty item, which leaves a trailing comma and
            ' space.
            Dim paramNames(pArray.Length) As String
            Dim paramPlaceHolder As String
            For Index = 0 To pArray.Length - 1
                paramNames(Index) = String.Format("@{0}{1}", ParamName, Index)
                sqlCommand.Parameters.AddWithValue(paramNames(Index), pArray(Index))
            Next

            paramPlaceHolder = String.Join(", ", paramNames)
            ' Trimming removes that trailing separator: for {"A", "B"} and Code, the joined text
            ' "@Code0, @Code1, " becomes "@Code0, @Code1". An empty pArray gives an empty string.
            paramPlaceHolder = paramPlaceHolder.Trim(" "c, ","c)
            Return paramPlaceHolder
        Catch ex As Exception
        End Try
        ' Reached only when adding a parameter throws.
        Return Nothing
    End Function

    ''' <summary>
    ''' Get the detailed exception message by concatenating the InnerException messages
    ''' when present.
    ''' </summary>
    ''' <param name="ex">Exception object to extract message from</param>
    ''' <returns>The exception message and a breakdown of the contained inner exceptions in text format</returns>
    Public Shared Function GetDetailedExceptionMessage(ByVal ex As Exception) As String
        ' Recurses down the InnerException chain, putting a dashed line between levels, e.g. outer
        ' message, newline, ---------, newline, inner message. A Nothing ex throws on this first
        ' line.
        Dim innerMsg As String = ex.Message

        ''// Concatenates exception messages of any inner exceptions
        ''// Might be important to display some errors with SqlCe
        If ex.InnerException IsNot Nothing Then
            innerMsg &= vbCrLf & "---------" & vbCrLf & GetDetailedExceptionMessage(ex.InnerException)
        End If

        Return innerMsg
    End Function


End Class
