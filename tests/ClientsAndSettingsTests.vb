Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

' These tests change the settings file, the database folder and the current folder: they run alone.
<CollectionDefinition("ClientsAndSettings", DisableParallelization:=True)>
Public Class ClientsAndSettingsCollection
End Class

' Split so that frmClients' test comes into the build with frmClients.
<Collection("ClientsAndSettings")>
Partial Public Class ClientsAndSettingsTests

    ''' <summary>
    ''' Flags for the forms' non-public instance members, reached through reflection.
    ''' </summary>
    Private Const NP = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' Creates a uniquely named temp folder. With withDb it also copies the database that sits
    ''' beside the test assembly into it, so each test changes only its own copy.
    ''' </summary>
    Private Shared Function NewFolder(Optional withDb As Boolean = False) As String
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "cs" & Guid.NewGuid().ToString("N"))).FullName
        If withDb Then File.Copy(Path.Combine(Path.GetDirectoryName(GetType(ClientsAndSettingsTests).Assembly.Location), "SLDMMXIV.sdf"), Path.Combine(dir, "SLDMMXIV.sdf"))
        Return dir
    End Function

    ''' <summary>
    ''' Connection string for the database copy inside dir.
    ''' </summary>
    Private Shared Function ConnStr(dir As String) As String
        Return "Data Source=" & Path.Combine(dir, "SLDMMXIV.sdf") & ";Encrypt Database=True;Password=YOUR_DATABASE_PASSWORD;"
    End Function

    ''' <summary>A control of the form, its tab page brought to the front as a user would.</summary>
    Private Shared Function Ctl(Of T As Control)(frm As Form, name As String) As T
        ' Single throws unless exactly one control of that name exists anywhere in the form's
        ' control tree.
        Dim c As Control = frm.Controls.Find(name, True).Single(), p As Control = c
        ' Climbs the parents to the nearest tab page. For a control on no tab page, p ends as
        ' Nothing and no tab is changed.
        While p IsNot Nothing AndAlso Not TypeOf p Is TabPage
            p = p.Parent
        End While
        ' A TabPage's parent is its TabControl, so selecting the page there brings the control's
        ' page to the front.
        If p IsNot Nothing Then DirectCast(p.Parent, TabControl).SelectedTab = p
        Return c
    End Function

    ''' <summary>Answers the message boxes (forms under Mono) in turn and keeps their captions.</summary>
    Friend Class Answerer
        Implements IDisposable
        ''' <summary>
        ''' Polls every 50 ms from construction. A WinForms Timer ticks on the UI thread only while
        ''' messages are pumped, which a showing message box does.
        ''' </summary>
        Private WithEvents Tmr As New Timer With {.Interval = 50, .Enabled = True}
        Private ReadOnly Answers As Queue(Of DialogResult)
        Public ReadOnly Captions As New List(Of String)

        Public Sub New(ParamArray answers() As DialogResult)
            Me.Answers = New Queue(Of DialogResult)(answers)
        End Sub

        ''' <summary>
        ''' Each tick clicks the button whose text, without the &amp; mnemonic, equals the next
        ''' queued answer's name. For example, DialogResult.Yes gives "Yes", which matches
        ''' "&amp;Yes". An empty queue answers OK, and First throws if no button matches.
        ''' </summary>
        Private Sub Tmr_Tick() Handles Tmr.Tick
            ' ToList takes a copy, because clicking closes the box and would change OpenForms
            ' while it is being walked.
            For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.GetType().Name.Contains("MessageBox")).ToList()
                Dim a As String = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK).ToString()
                ' The caption is kept before the click closes the box.
                Captions.Add(box.Text)
                box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = a).PerformClick()
            Next
        End Sub

        ''' <summary>
        ''' Stops the polling, so boxes shown after the Using block are left alone.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            Tmr.Dispose()
        End Sub
    End Class

    <Fact>
    Public Sub SettingsDialogChangesAFolderAndAFlagThatAreStillThereAfterAReload()
        ' A clone of the live settings is kept, and Finally copies it back and saves it, so later
        ' tests see the original settings file.
        Dim original = clsGlobals.MySettings.Clone(), folder = NewFolder()
        Try
            Using frm As New frmSettings(clsGlobals.MySettings)
                frm.Show()
                Ctl(Of TextBox)(frm, "txtDataFileLocation").Text = folder
                ' The flag is flipped from its current value, so a change is tested whichever way
                ' it starts.
                Ctl(Of CheckBox)(frm, "chkDB1").Checked = Not original.ReturnSettings.AutoFillDB1Row
                ' With ValidationConstraints.None every child control is validated, so the typed
                ' folder goes through validation before OK.
                frm.ValidateChildren(ValidationConstraints.None)
                Ctl(Of Button)(frm, "OK_Button").PerformClick()
            End Using
            ' A fresh Load from the settings file proves the values were saved, not only held in
            ' memory.
            Dim loaded = clsSettings.Load()
            Assert.Equal(folder, loaded.XmlSettings.DataFileLocation)
            Assert.Equal(Not original.ReturnSettings.AutoFillDB1Row, loaded.ReturnSettings.AutoFillDB1Row)
        Finally
            clsGlobals.MySettings.SetValues(original)
            clsGlobals.MySettings.Save()
            Directory.Delete(folder)
        End Try
    End Sub

    <Fact>
    Public Sub BackupWritesACopyAndRestoreBringsADeletedClientBack()
        Dim dbDir = NewFolder(True), bakDir = NewFolder()
        ' clsGlobals' database folder is a private static field. Its old value and the current
        ' directory are kept here and restored in Finally.
        Dim dbFolder = GetType(clsSettings).Assembly.GetType("EvsaTia.clsGlobals").GetField("m_DatabaseFolder", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim oldFolder = dbFolder.GetValue(Nothing), oldDir = Environment.CurrentDirectory
        Try
            dbFolder.SetValue(Nothing, dbDir)
            ' RestoreDatabase opens the program's database by its bare name, as when started from its folder.
            Environment.CurrentDirectory = dbDir
            Dim r = New clsRegister(ConnStr(dbDir)), err = "", id As Long
            ' An empty first argument saves a new client, and id receives the new row's key.
            Assert.True(r.SaveToDb("", "ZZ1234AB", "ZZ CO", "AAAAA1111AST009", "", "Company", Now, Now, "", "", err, id), err)
            ' A client restores with its address (a register row without one is not restored).
            Assert.True(r.SaveAddressToDb("", id, "1 MAIN ROAD", "", "600001", "", "", "", "", True, Now, Now, "", "", err), err)
            ' OK answers the backup's Success box and No answers the "Backup before Restoring"
            ' question. The restore's Success box, with the queue empty, gets the default OK.
            Using frm As New frmSettings(clsGlobals.MySettings), boxes As New Answerer(DialogResult.OK, DialogResult.No)
                frm.Show()
                Ctl(Of TextBox)(frm, "txtBackupPath").Text = bakDir
                ' The backup is taken before the client is deleted, so the backup still holds it.
                Ctl(Of Button)(frm, "btnBackUpDb").PerformClick()
                Assert.True(r.DeleteFromDb("ZZ1234AB"))
                ' Single requires exactly one backup named SLDMMXIV with a suffix.
                Ctl(Of TextBox)(frm, "txtRestoreFile").Text = Directory.GetFiles(bakDir, "SLDMMXIV *.sdf").Single()
                Ctl(Of Button)(frm, "btnRestoreDb").PerformClick()
                Assert.Equal({"Success", "Backup before Restoring", "Success"}, boxes.Captions)
            End Using
            ' The deleted code is back after the restore, read through the same register object.
            Assert.Contains("ZZ1234AB", r.getCustomerCodeArray())
            ' A count of 1 shows the address came back once, not twice.
            Assert.Equal(1L, r.getRowCount("SELECT COUNT(*) FROM Tbl_Address WHERE AddressLine1 = '1 MAIN ROAD'"))
        Finally
            dbFolder.SetValue(Nothing, oldFolder)
            Environment.CurrentDirectory = oldDir
            Directory.Delete(dbDir, True)
            Directory.Delete(bakDir, True)
        End Try
    End Sub

    <Fact>
    Public Sub UpdateDataInsertsANewNotificationAndASerialWithANewEffectiveDate()
        Dim dir = NewFolder(True), xml = Path.Combine(dir, "u.sxm"), done = False
        ' A new abatement notification; abatement serial 10 of 26/2012-ST and exemption serial 9 of 25/2012-ST again, from a later date.
        File.WriteAllText(xml, "<SLD><A><V1>Tour Operator Services</V1><V2>08/2016-ST</V2><V3>3</V3><V4>60</V4><V5>2016-04-01</V5></A>" &
                               "<A><V1>Tour Operator Services</V1><V2>26/2012-ST</V2><V3>10</V3><V4>75</V4><V5>2016-04-01</V5></A>" &
                               "<E><V1>Commercial Training or Coaching Services</V1><V2>25/2012-ST</V2><V3>9</V3><V4>100</V4><V5>2016-04-01</V5></E></SLD>")
        Dim upd As New clsDataUpdator
        AddHandler upd.Finished, Sub() done = True
        ' The non-public ConnectionStr property points the updater at the test copy.
        upd.GetType().GetProperty("ConnectionStr", NP).SetValue(upd, ConnStr(dir))
        ' UpdateData returning True only means the run started. Its end is signalled by Finished,
        ' which sets done.
        Assert.True(upd.GetType().GetMethod("UpdateData", NP).Invoke(upd, {xml}))
        ' Pumps messages until Finished has set done or 30 seconds pass.
        Dim stopAt = Now.AddSeconds(30)
        While Not done AndAlso Now < stopAt
            Application.DoEvents()
        End While
        Dim r As New clsRegister(ConnStr(dir))
        ' The new notification 08/2016-ST got its one serial row.
        Assert.Equal(1L, r.getRowCount("SELECT COUNT(*) FROM Tbl_Abt_Notification_SlNo s JOIN Tbl_Abt_Notification n ON s.Abt_NotificationID = n.ID WHERE Notification = '08/2016-ST'"))
        ' Two rows for serial 10 at 75: the shipped one and the one added with the later date.
        Assert.Equal(2L, r.getRowCount("SELECT COUNT(*) FROM Tbl_Abt_Notification_SlNo WHERE SerialNo = '10' AND AbatePercent = 75"))
        ' Serial 9 repeated under notification ID 1 is added as a second row, not merged into the
        ' first.
        Assert.Equal(2L, r.getRowCount("SELECT COUNT(*) FROM Tbl_Exc_Notification_SlNo WHERE SerialNo = '9' AND Exc_NotificationID = 1"))
        ' The same updater again: a file stopped at once ends cancelled and writes nothing; a later file saves only its own rows.
        Dim again = Sub(text As String, stopIt As Boolean)
                        ' Each call resets done, starts UpdateData on the new text, and cancels at
                        ' once when stopIt is set. It then waits up to 30 seconds, and
                        ' Assert.True(done) fails if Finished never came.
                        File.WriteAllText(xml, text) : done = False
                        upd.GetType().GetMethod("UpdateData", NP).Invoke(upd, {xml})
                        If stopIt Then upd.GetType().GetMethod("CancelUpdate", NP).Invoke(upd, Nothing)
                        stopAt = Now.AddSeconds(30)
                        While Not done AndAlso Now < stopAt : Application.DoEvents() : End While
                        Assert.True(done)
                    End Sub
        ' Builds one element, A for abatement or E for exemption, with the given notification and
        ' serial, percent 10 and the text null as its date.
        Dim row = Function(t As String, n As String, sl As Integer) String.Format("<{0}><V1>Tour Operator Services</V1><V2>{1}</V2><V3>{2}</V3><V4>10</V4><V5>null</V5></{0}>", t, n, sl)
        ' This run holds two new notifications of each kind and is cancelled straight away.
        again("<SLD>" & row("A", "09/2016-ST", 1) & row("A", "09/2016-ST", 2) & row("E", "27/2016-ST", 1) & row("E", "27/2016-ST", 2) & "</SLD>", True)
        For Each f In {"AbtWorkResult", "ExcWorkResult"}
            ' Both the abatement and the exemption work report the cancellation.
            Assert.EndsWith("Operation cancelled !", CStr(GetType(clsDataUpdator).GetField(f, NP).GetValue(upd)))
        Next
        ' A second run, not cancelled, holding only 28/2016-ST.
        again("<SLD>" & row("E", "28/2016-ST", 1) & "</SLD>", False)
        ' Nothing from the cancelled abatement rows was saved.
        Assert.Equal(0L, r.getRowCount("SELECT COUNT(*) FROM Tbl_Abt_Notification WHERE Notification = '09/2016-ST'"))
        ' A count of 1 means 28/2016-ST was saved and 27/2016-ST from the cancelled run was not.
        Assert.Equal(1L, r.getRowCount("SELECT COUNT(*) FROM Tbl_Exc_Notification WHERE Notification IN ('27/2016-ST', '28/2016-ST')"))
        Directory.Delete(dir, True)
    End Sub

End Class
