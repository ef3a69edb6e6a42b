Imports System.IO
Imports System.Reflection
Imports System.Collections
Imports SynchronizationContext = System.Threading.SynchronizationContext
Imports System.Windows.Forms

' frmDataEntry closes unless a debugger is attached: the tests run its jobs without showing it.
Public Class NotificationTests
    ''' <summary>
    ''' Covers public and non-public instance members, so the tests can reach private event
    ''' handlers, designer fields and protected grid methods by name.
    ''' </summary>
    Const Any As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
    ''' <summary>
    ''' Static, non-public database folder field of clsGlobals, found through the assembly that
    ''' holds clsST3Data; WithDatabase points it at a temporary copy and puts the old value back
    ''' afterwards.
    ''' </summary>
    Shared ReadOnly Folder As FieldInfo = GetType(clsST3Data).Assembly.GetType("EvsaTia.clsGlobals").GetField("m_DatabaseFolder", BindingFlags.NonPublic Or BindingFlags.Static)

    ''' <summary>
    ''' Looks for a property first and falls back to a field of that name; a name that is neither
    ''' ends in a NullReferenceException, since GetField then returns Nothing.
    ''' </summary>
    Private Shared Function M(o As Object, name As String) As Object
        Dim p = o.GetType().GetProperty(name, Any)
        Return If(p IsNot Nothing, p.GetValue(o), o.GetType().GetField(name, Any).GetValue(o))
    End Function

    ''' <summary>
    ''' Invokes an event handler by name with a Nothing sender and empty EventArgs, so this only
    ''' works for handlers that ignore both arguments.
    ''' </summary>
    Private Shared Sub Click(o As Object, handler As String)
        o.GetType().GetMethod(handler, Any).Invoke(o, {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>Runs job(folder) on a copy of the shipped database, the program's folder pointed at
    ''' it; workers report back to this thread (Wait).</summary>
    Private Shared Sub WithDatabase(job As Action(Of String))
        ' A fresh folder per call keeps each test on its own copy, so writes made by one test
        ' never reach another.
        Dim dir = Path.Combine(Path.GetTempPath(), "nt" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        ' The database file is taken from beside the test assembly; only the copy is written to.
        File.Copy(Path.Combine(Path.GetDirectoryName(GetType(NotificationTests).Assembly.Location), "SLDMMXIV.sdf"), Path.Combine(dir, "SLDMMXIV.sdf"))
        ' The class constructor runs here, before the old value is read; if it ran later, on first
        ' use inside the job, it would set the folder again and replace the temporary one.
        Runtime.CompilerServices.RuntimeHelpers.RunClassConstructor(Folder.DeclaringType.TypeHandle)  ' (it sets the folder)
        ' Both the folder and the caller's synchronization context are kept so that Finally can
        ' restore them.
        Dim old = Folder.GetValue(Nothing), ctx = SynchronizationContext.Current
        Folder.SetValue(Nothing, dir)
        ' With AutoInstall off, the first control a job creates does not replace the Pump with a
        ' Windows Forms context, so posts from workers keep landing in the Pump's queue.
        WindowsFormsSynchronizationContext.AutoInstall = False
        ' Posts from background workers, such as their completion events, are queued in the Pump
        ' and run only when Wait takes them, on this thread.
        SynchronizationContext.SetSynchronizationContext(New Pump())
        Try
            job(dir)
        Finally
            ' Setup is undone in reverse order, even when the job throws, and the folder is set
            ' back before the temporary directory is deleted.
            SynchronizationContext.SetSynchronizationContext(ctx)
            WindowsFormsSynchronizationContext.AutoInstall = True
            Folder.SetValue(Nothing, old)
            Directory.Delete(dir, True)
        End Try
    End Sub

    ''' <summary>Runs the workers' reports on the test's thread, in Wait.</summary>
    Private Class Pump
        Inherits SynchronizationContext
        ''' <summary>
        ''' Concurrent because Post is called from worker threads while Wait dequeues on the test
        ''' thread.
        ''' </summary>
        Public ReadOnly Work As New Concurrent.ConcurrentQueue(Of Action)
        ''' <summary>
        ''' Only Post is queued; Send keeps the base behaviour and runs the callback at once on the
        ''' calling thread.
        ''' </summary>
        Public Overrides Sub Post(d As Threading.SendOrPostCallback, state As Object)
            Work.Enqueue(Sub() d(state))
        End Sub
    End Class

    ''' <summary>
    ''' Polls until done returns True or 30 seconds pass; a timeout returns quietly and leaves the
    ''' failure to the caller's asserts. Each pass pumps Windows messages, which lets the Answerer's
    ''' timer tick, then runs at most one queued post. The cast requires the Pump installed by
    ''' WithDatabase.
    ''' </summary>
    Private Shared Sub Wait(done As Func(Of Boolean))
        Dim till = Now.AddSeconds(30), job As Action = Nothing
        Do Until done() OrElse Now > till
            Application.DoEvents()
            If DirectCast(SynchronizationContext.Current, Pump).Work.TryDequeue(job) Then job()
        Loop
    End Sub

    ''' <summary>Answers the dialogs of a job (on this thread): fills (or types into) and accepts frmAddNewNotification
    ''' (cancels it if refused), picks Folder in a folder dialog, Yes to message boxes (text kept).</summary>
    Private Class Answerer
        Implements IDisposable
        ''' <summary>
        ''' Messages gathers message box texts and exceptions thrown by Fill or Typing; Typing, when
        ''' set, is used instead of Fill; Folder answers both folder and file dialogs.
        ''' </summary>
        Public Messages As New List(Of String), Fill As Action(Of dortazaNotifications), Folder As String, Typing As Action(Of Form)
        ''' <summary>
        ''' An editor form still visible on a later tick was already filled and accepted, so its OK
        ''' was refused; it is cancelled then rather than filled twice.
        ''' </summary>
        Private Seen As New HashSet(Of Form)
        ''' <summary>
        ''' A Windows Forms timer ticks through the message loop of the thread that made it, so it
        ''' keeps answering while a modal dialog's loop runs on the test thread; it starts as soon
        ''' as the Answerer is built.
        ''' </summary>
        Private WithEvents T As New Timer With {.Interval = 50, .Enabled = True}
        Private Sub Tick(s As Object, e As EventArgs) Handles T.Tick
            ' A snapshot is taken because answering closes forms and changes OpenForms; forms
            ' owned by other threads are skipped.
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList().Where(Function(x) x.Visible AndAlso Not x.InvokeRequired)
                If TypeOf f Is frmAddNewNotification Then
                    If Not Seen.Add(f) Then Click(f, "Cancel_Button_Click") : Continue For
                    Try
                        ' Typing gets the whole form so it can drive its grids; Fill gets the
                        ' form's SourceRow tables and writes into them directly.
                        If Typing IsNot Nothing Then Typing(f) Else Fill(DirectCast(f, frmAddNewNotification).SourceRow)
                    Catch ex As Exception  ' (kept, so the editor is still answered: a timer whose tick throws ticks no more)
                        Messages.Add(ex.ToString())
                    End Try
                    ' OK is queued rather than clicked, so it runs from the form's message loop
                    ' after this tick has returned.
                    f.BeginInvoke(New Action(Sub() Click(f, "OK_Button_Click")))
                ElseIf f.GetType().Name = "MessageBoxForm" Then
                    ' The text is read from a non-public member of the message box form; setting
                    ' Yes as the result closes the box.
                    Messages.Add(CStr(M(f, "msgbox_text")))
                    f.DialogResult = DialogResult.Yes
                ElseIf f.GetType().Name = "DialogForm" AndAlso TypeOf M(f, "owner") Is FileDialog Then
                    Dim d = M(f, "owner"), c = Function(name As String) DirectCast(GetType(FileDialog).GetField(name, Any).GetValue(d), Control)
                    c("fileNameComboBox").Text = Folder  ' the file's path typed, then Open
                    DirectCast(c("openSaveButton"), Button).PerformClick()
                ElseIf f.GetType().Name = "DialogForm" Then
                    ' Every other DialogForm is taken as a folder browser: it gets Folder as its
                    ' path and closes with OK.
                    DirectCast(M(f, "owner"), FolderBrowserDialog).SelectedPath = Folder
                    f.DialogResult = DialogResult.OK
                End If
            Next
        End Sub
        ''' <summary>
        ''' Disposing stops the timer. In the Using blocks below the Answerer is listed first, so it
        ''' is disposed last and still answers while the form closes.
        ''' </summary>
        Sub Dispose() Implements IDisposable.Dispose
            T.Dispose()
        End Sub
    End Class

    ''' <summary>"SerialNo=percent" of a notification in a List1/List2 lookup dataset.</summary>
    Private Shared Function Serials(data As DataSet, service As Long, notification As String) As String()
        ' Filters List2 by service and notification, sorts by SerialNo and reads the percent by
        ' position from the sixth column: 70D gives "7A=70", and 62.5 would give "62.5".
        Return data.Tables("List2").Select(String.Format("Service_ID = {0} AND Notification = '{1}'", service, notification), "SerialNo") _
            .Select(Function(r) CStr(r("SerialNo")) & "=" & CDec(r(5)).ToString("0.##")).ToArray()
    End Function

    ''' <summary>A new abatement notification 99/2099-ST, serial 7A at 70 %, for service 1 (the first).</summary>
    Private Shared Function NewAbatement(a As Answerer) As frmDataEntry
        Dim frm As New frmDataEntry
        ' AndAlso skips dataset generation when creation fails; both must succeed before
        ' AddNewAbtNotification can run.
        Assert.True(frm.CreateAbatementDatabase() AndAlso frm.GenerteAbatementDataset())
        ' Fill writes into the first row of each editor table; the Answerer then accepts the
        ' editor and answers Yes to the confirmation.
        a.Fill = Sub(src)
                     src.NotTable.Rows(0)("Notification") = "99/2099-ST"
                     src.SlNoTable.Rows(0)("SerialNo") = "7A"
                     src.SlNoTable.Rows(0)("AbatePercent") = 70D
                 End Sub
        Assert.True(frm.AddNewAbtNotification())
        Return frm
    End Function

    <Fact>
    Public Sub AbatementAddedInDataEntryIsListedByTheReturnLookup()
        ' The checks read a fresh clsST3Data after the form is gone, so they show what was saved,
        ' not what the form held.
        WithDatabase(Sub(dir)
                         Using a As New Answerer, frm = NewAbatement(a)
                             ' Exactly one message means the confirmation was the only box and
                             ' Fill threw nothing, since a thrown exception would be added here
                             ' too.
                             Assert.Equal({"Are you sure to add new rows ??"}, a.Messages)
                         End Using
                         ' The dialog is never shown; its OK handler looks up the row for the
                         ' selected notification and serial in the dataset it is given.
                         Using dlg As New frmAbatementNotificDialog With {.DataSetSource = New clsST3Data().AbatementDataset, .SelNotification = "99/2099-ST", .SelSerialNo = "7A"}
                             Click(dlg, "OK_Button_Click")
                             Assert.Equal(DialogResult.OK, dlg.DialogResult)
                             ' Service 1 is the service the new abatement went to, and 70 is the
                             ' percent written by Fill.
                             Assert.Equal(1L, CLng(dlg.ReturnRow("Service_ID")))
                             Assert.Equal(70D, CDec(dlg.ReturnRow("AbatePercent")))
                         End Using
                     End Sub)
    End Sub

    ''' <summary>Clicks a cell of a grid (Column -1: the row's header), as the mouse does.</summary>
    Private Shared Sub ClickCell(g As DataGridView, Column As Integer, Row As Integer)
        ' Column -1 takes the row's rectangle, whose left edge is the row header; 5 pixels in from
        ' the corner lands inside the cell. A row or cell not on screen gives an empty rectangle,
        ' so the click would then land near the grid's top left.
        Dim box = If(Column < 0, g.GetRowDisplayRectangle(Row, False), g.GetCellDisplayRectangle(Column, Row, False)), at As New MouseEventArgs(MouseButtons.Left, 1, box.X + 5, box.Y + 5, 0)
        ' Down and then up, in that order, so the grid sees a whole click.
        For Each name In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(name, Any).Invoke(g, {at})
        Next
    End Sub

    ''' <summary>Types Text (if any) into the cell being edited, then presses Tab.</summary>
    Private Shared Sub TypeAndTab(g As DataGridView, Text As String)
        ' Needs a cell in edit mode, since EditingControl is Nothing otherwise; passing Nothing as
        ' Text just presses Tab.
        If Text IsNot Nothing Then g.EditingControl.Text = Text
        ' The grid's own dialog-key path handles Tab, committing the cell and moving to the next
        ' one.
        GetType(DataGridView).GetMethod("ProcessDialogKey", Any).Invoke(g, {Keys.Tab})
    End Sub

    ' Mono's grid left the edit of the row it leaves open, and its next new row cancelled it; from the fourth row on it
    ' showed rows with no serial behind them: serial rows typed one after another into the editor are saved once each.
    ' A mistyped row deleted (its header, Delete) leaves the next row's percent as typed: Mono began an edit there
    ' holding another row's value, written when the grid was left.
    ' The empty row the last Tab entered, left untouched, is not saved: Tab on through its cells (98/2098-ST) threw
    ' inside Mono's grid and closed every window; a click back into the first row (97/2097-ST) committed it blank.
    ' The empty row clicked into then takes a third serial.
    ' A service whose notification list gains its first item when picked no longer throws.
    <Fact>
    Public Sub SerialRowsTypedIntoTheEditorAreSavedOnceEachAndEveryServiceCanBePicked()
        WithDatabase(Sub(dir)
                         Using a As New Answerer, frm As New frmDataEntry
                             Assert.True(frm.CreateAbatementDatabase() AndAlso frm.GenerteAbatementDataset())
                             For Each notification In {"99/2099-ST", "98/2098-ST", "97/2097-ST"}
                                 ' Typing drives the editor's two grids as a user would: click,
                                 ' type, Tab.
                                 a.Typing = Sub(editor)
                                                Dim n = DirectCast(M(editor, "dgvNot"), DataGridView), g = DirectCast(M(editor, "dgvSerlalNos"), DataGridView)
                                                ' The notification goes into the first cell of the
                                                ' notification grid, and then the serial grid is
                                                ' clicked.
                                                ClickCell(n, 0, 0)
                                                TypeAndTab(n, notification)
                                                ClickCell(g, 0, 0)
                                                Select Case notification
                                                    Case "99/2099-ST"
                                                        ' Four keys with Tabs fill two rows, 7A at 70 and 7X
                                                        ' at 99, and leave the current cell on the third
                                                        ' row.
                                                        For Each key In {"7A", "70", "7X", "99"}
                                                            TypeAndTab(g, key)
                                                        Next
                                                        ' The third row's serial is set to 7B and a click on
                                                        ' its percent cell moves on; the seven keys then
                                                        ' give 7B 65, 7C 60, 7D 55 and 7E 50.
                                                        ClickCell(g, 0, 2)
                                                        g.EditingControl.Text = "7B"
                                                        ClickCell(g, 1, 2)
                                                        For Each key In {"65", "7C", "60", "7D", "55", "7E", "50"}
                                                            TypeAndTab(g, key)
                                                        Next
                                                        ' The 7X row is selected by its header and removed
                                                        ' with Delete, leaving 7A, 7B, 7C, 7D and 7E as
                                                        ' asserted below.
                                                        ClickCell(g, -1, 1)
                                                        GetType(DataGridView).GetMethod("OnKeyDown", Any).Invoke(g, {New KeyEventArgs(Keys.Delete)})
                                                    Case "98/2098-ST"
                                                        ' Two rows are typed, then two bare Tabs pass
                                                        ' through the empty third row, which must not be
                                                        ' saved.
                                                        For Each key In {"7A", "70", "7B", "65", Nothing, Nothing}  ' (then Tab, Tab on through the empty row)
                                                            TypeAndTab(g, key)
                                                        Next
                                                    Case Else
                                                        For Each key In {"7A", "70", "7B", "65"}
                                                            TypeAndTab(g, key)
                                                        Next
                                                        ' Row one's percent is overwritten from 70 to 75; a
                                                        ' click on the third row's serial then moves on, and
                                                        ' 7C at 60 is typed there, giving the three serials
                                                        ' asserted below.
                                                        ClickCell(g, 1, 0)
                                                        g.EditingControl.Text = "75"
                                                        ClickCell(g, 0, 2)
                                                        TypeAndTab(g, "7C")
                                                        TypeAndTab(g, "60")
                                                End Select
                                                ' Focus leaves the grid before the Answerer's queued
                                                ' OK click runs.
                                                DirectCast(M(editor, "OK_Button"), Button).Select()  ' (as the mouse does before OK's click)
                                            End Sub
                                 ' Each call opens the editor that the current Typing drives, once
                                 ' per notification.
                                 Assert.True(frm.AddNewAbtNotification())
                             Next
                             ' Selecting each service in turn passes only if none of the
                             ' selections throws.
                             Dim services = DirectCast(M(frm, "cmbAbateService"), ComboBox)
                             For i = 0 To services.Items.Count - 1
                                 services.SelectedIndex = i
                             Next
                         End Using
                         ' Read after the form is disposed, from the saved database.
                         Dim saved = New clsST3Data().AbatementDataset
                         Assert.Equal({"7A=70", "7B=65", "7C=60", "7D=55", "7E=50"}, Serials(saved, 1, "99/2099-ST"))
                         Assert.Equal({"7A=70", "7B=65"}, Serials(saved, 1, "98/2098-ST"))
                         Assert.Equal({"7A=75", "7B=65", "7C=60"}, Serials(saved, 1, "97/2097-ST"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ChangedAbatementGetsTheNewPercentAndAnAddedSerial()
        WithDatabase(Sub(dir)
                         ' NewAbatement has already saved 7A at 70; the editor now opens again on
                         ' that notification.
                         Using a As New Answerer, frm = NewAbatement(a)
                             ' (Mono's grid blanks the cell it edits when its window is made: the row is retyped)
                             a.Fill = Sub(src)
                                          src.SlNoTable.Rows(0)("SerialNo") = "7A"
                                          src.SlNoTable.Rows(0)("AbatePercent") = 80D
                                          ' Values go in by position: the first two columns stay
                                          ' empty, and the serial and percent go in the third and
                                          ' fourth.
                                          src.SlNoTable.Rows.Add(Nothing, Nothing, "7B", 65D)
                                      End Sub
                             ' The saved result must be 7A at the new 80 plus the added 7B at 65.
                             Assert.True(frm.EditSelAbtNotification())
                         End Using
                         Assert.Equal({"7A=80", "7B=65"}, Serials(New clsST3Data().AbatementDataset, 1, "99/2099-ST"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ExemptionsAreAddedAndChangedWithTheirPercents()
        WithDatabase(Sub(dir)
                         Using a As New Answerer, frm As New frmDataEntry
                             ' Same order as for abatements: the table and dataset must exist
                             ' before any add.
                             Assert.True(frm.CreateExcemptionDatabase() AndAlso frm.GenerteExcemptionDataset())
                             ' This exemption goes to service 1, as the saved data below shows.
                             a.Fill = Sub(src)
                                          src.NotTable.Rows(0)("Notification") = "98/2098-ST"
                                          src.SlNoTable.Rows(0)("SerialNo") = "3"
                                          src.SlNoTable.Rows(0)("ExcemptPercent") = 50D
                                      End Sub
                             Assert.True(frm.AddNewExcNotification())
                             a.Fill = Sub(src)
                                          src.SlNoTable.Rows(0)("SerialNo") = "21"
                                          src.SlNoTable.Rows(0)("ExcemptPercent") = 40D
                                      End Sub
                             ' Service 6 is picked by value before editing, so
                             ' EditSelExcNotification works on its selected notification and
                             ' rewrites only its first serial row.
                             DirectCast(M(frm, "cmbExcService"), ComboBox).SelectedValue = 6L
                             Assert.True(frm.EditSelExcNotification())
                             ' Two message boxes over the add and the edit, and no exception
                             ' caught from Fill.
                             Assert.Equal(2, a.Messages.Count)
                         End Using
                         Dim data = New clsST3Data().ExcemptionDataset
                         Assert.Equal({"3=50"}, Serials(data, 1, "98/2098-ST"))
                         ' 22 at 100 is service 6's second row, which the edit leaves as it was.
                         Assert.Equal({"21=40", "22=100"}, Serials(data, 6, "25/2012-ST"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ExportedAbatementsWithANewRowComeBackFromXml()
        WithDatabase(Sub(dir)
                         ' Folder = dir answers the export's folder dialog, so the file is written
                         ' into the temporary folder.
                         Using a As New Answerer With {.Folder = dir}, frm As New frmDataEntry
                             Click(frm, "btnAbateAcesStyle_Click")
                             ' Last() is the latest message; the export must end on its success
                             ' text.
                             Assert.Equal("Success !", a.Messages.Last())
                             Dim ds As New DataSet
                             ' Single fails unless the export wrote exactly one file matching the
                             ' pattern.
                             ds.ReadXml(Directory.GetFiles(dir, "Abatements *.xml").Single())
                             Assert.Equal(6, ds.Tables("R").Rows.Count)
                             ' The new row gives only the service name, notification and serial,
                             ' by position in table R.
                             ds.Tables("R").Rows.Add("Advertising Agency Service", "97/2097-ST", "4")
                             ' saveNEwAbatements does its work on a background worker whose report
                             ' comes back through the Pump, which is why Wait follows.
                             frm.GetType().GetMethod("saveNEwAbatements", Any).Invoke(frm, {ds, "R"})  ' what From XML does with the file
                             Wait(Function() a.Messages.Contains("Work Finished !"))
                             a.Folder = Path.Combine(dir, "not.xml")  ' a file that is no XML is refused, not thrown
                             ' The file holds a single letter, not XML; the same Folder now
                             ' answers the open-file dialog with this path.
                             File.WriteAllText(a.Folder, "R")
                             Click(frm, "btnFromXml_Click")
                             Assert.StartsWith("Invalid xml file, ", a.Messages.Last())
                         End Using
                         Dim data = New clsST3Data().AbatementDataset
                         ' A row imported without a percent is saved with 0, and service 14's
                         ' stored serials are left as they were.
                         Assert.Equal({"4=0"}, Serials(data, 1, "97/2097-ST"))
                         Assert.Equal({"10=75", "11=90"}, Serials(data, 14, "26/2012-ST"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ShowNewItemsListsOnlyTheXmlRowsNotInTheDatabase()
        WithDatabase(Sub(dir)
                         ' Both rows name the same service and notification; only 23 is expected
                         ' back, so 21 counts as already stored.
                         Dim xml = Path.Combine(dir, "e.xml"), r = "<R><V1>Goods Transport Agency Services</V1><V2>25/2012-ST</V2><V3>{0}</V3></R>"
                         File.WriteAllText(xml, "<Root>" & String.Format(r, 21) & String.Format(r, 23) & "</Root>")
                         Using frm As New frmDataEntry
                             DirectCast(M(frm, "txtXmlFile"), TextBox).Text = xml
                             ' With the path set, ticking the box starts the comparison, which
                             ' reports through tbProgress.
                             DirectCast(M(frm, "chkShowNew"), CheckBox).Checked = True
                             ' Ends on "Done!" or on any text that starts with "Error"; Like is
                             ' VB's pattern match.
                             Wait(Function() frm.tbProgress = "Done!" OrElse frm.tbProgress Like "Error*")
                             Assert.Equal("Done!", frm.tbProgress)
                             Dim diff = DirectCast(DirectCast(M(frm, "DataGridViewXml"), DataGridView).DataSource, DataTable)
                             ' Only the row that the database lacks is listed.
                             Assert.Equal("23", diff.Rows.Cast(Of DataRow).Single()("V3"))
                         End Using
                     End Sub)
    End Sub

    ' Sync on a machine without a D drive ended both comparisons as errors, their results lost; the two, reading through
    ' one connection at once, now and then failed; a new pair took the service ID of the first stored exemption; a
    ' cancelled comparison ran on through every row and kept its result.
    <Fact>
    Public Sub SyncListsTheNewChangedAndAbsentExemptions()
        WithDatabase(Sub(dir)
                         ' Three exemptions under one notification: serial 1 for one service, and
                         ' 21 and 23 for another.
                         Dim xml = Path.Combine(dir, "x.xml"), r = "<Excemption><Service>{0}</Service><Notification>25/2012-ST</Notification><SerialNo>{1}</SerialNo></Excemption>"
                         File.WriteAllText(xml, "<Root>" & String.Format(r, "Advertising Agency Service", 1) & String.Format(r, "Goods Transport Agency Services", 21) & String.Format(r, "Goods Transport Agency Services", 23) & "</Root>")
                         Using a As New Answerer, frm As New frmDataEntry
                             DirectCast(M(frm, "ComboBoxNotType"), ComboBox).Text = "EXCEMPTION"
                             DirectCast(M(frm, "TextBoxXMLFile"), TextBox).Text = xml
                             ' The click starts both background workers; Wait runs their posted
                             ' reports until neither is busy.
                             Click(frm, "ButtonSyncNot_Click")
                             Wait(Function() Not DirectCast(M(frm, "ExcBgw"), System.ComponentModel.BackgroundWorker).IsBusy AndAlso Not DirectCast(M(frm, "BgWComparer"), System.ComponentModel.BackgroundWorker).IsBusy)
                             ' Serial 1 comes back as new under service 1 and 23 as an update
                             ' under service 6; serial 21 yields no row.
                             Assert.Equal({"1 New 1", "6 Upd 23"}, DirectCast(frm.ExcBgwResult, DataTable).Rows.Cast(Of DataRow).Select(Function(x) x("Service_ID") & " " & x("Info") & " " & x("SerialNo")))
                             Assert.Equal(5, DirectCast(M(frm, "BgWComparerResult"), DataTable).Rows.Count)
                             Dim ds As New DataSet
                             ds.ReadXml(xml)
                             For Each job In {"ExcBgw_DoWork", "BgWComparer_DoWork"}
                                 ' ExcBgw is given the whole dataset and BgWComparer its first
                                 ' table, matching what each DoWork reads.
                                 Dim w As New System.ComponentModel.BackgroundWorker With {.WorkerSupportsCancellation = True}, args As New System.ComponentModel.DoWorkEventArgs(If(job = "ExcBgw_DoWork", CObj(ds), ds.Tables(0)))
                                 ' Cancellation is requested before DoWork runs, so
                                 ' CancellationPending is already set when the work starts.
                                 w.CancelAsync()
                                 frm.GetType().GetMethod(job, Any).Invoke(frm, {w, args})
                                 ' The work must end with Cancel set and no Result; the job name
                                 ' labels any failure.
                                 Assert.True(args.Cancel AndAlso args.Result Is Nothing, job)
                             Next
                         End Using
                     End Sub)
    End Sub

    ' Replace Table Data numbered the imported rows from 1, IDs the stored rows held, and threw; abatements went into
    ' the exemption tables.
    <Fact>
    Public Sub ReplaceTableDataAddsTheImportedRowsToTheTablesOfTheirType()
        WithDatabase(Sub(dir)
                         Using a As New Answerer, frm As New frmDataEntry
                             For Each type In {"EXCEMPTION", "ABATEMENT"}
                                 ' Abatement and exemption files differ only in the element name;
                                 ' the serials are the type's first letter, E or A, plus B.
                                 Dim xml = Path.Combine(dir, type & ".xml"), r = "<{0}><Service>Advertising Agency Service</Service><Notification>97/2097-ST</Notification><SerialNo>{1}</SerialNo></{0}>", tag = If(type = "ABATEMENT", "Abatement", "Excemption")
                                 File.WriteAllText(xml, "<Root>" & String.Format(r, tag, type.Substring(0, 1)) & String.Format(r, tag, "B") & "</Root>")
                                 ' The type chosen in the combo box decides which tables receive
                                 ' the rows.
                                 DirectCast(M(frm, "ComboBoxNotType"), ComboBox).Text = type
                                 DirectCast(M(frm, "TextBoxXMLFile"), TextBox).Text = xml
                                 Click(frm, "ButtonReplace_Click")
                             Next
                         End Using
                         Dim data As New clsST3Data
                         ' Exemptions get B and E and abatements get A and B, so neither file's
                         ' rows reach the other type; both come in at 0, having no percent.
                         Assert.Equal({"B=0", "E=0"}, Serials(data.ExcemptionDataset, 1, "97/2097-ST"))
                         ' Service 6's stored exemptions are still there, so the imported rows are
                         ' added beside them.
                         Assert.Equal({"21=100", "22=100"}, Serials(data.ExcemptionDataset, 6, "25/2012-ST"))
                         Assert.Equal({"A=0", "B=0"}, Serials(data.AbatementDataset, 1, "97/2097-ST"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub KeyGeneratorButtonOpensKeyMaket()
        Using frm As New frmDataEntry
            ' OnClick is protected; calling it raises the button's Click event, so every handler
            ' attached to it runs.
            GetType(Button).GetMethod("OnClick", Any).Invoke(M(frm, "btnShowKeyGenerator"), {EventArgs.Empty})
            ' Single requires exactly one visible KeyMaket on this thread.
            Dim key = Application.OpenForms.OfType(Of KeyMaket)().Single(Function(k) k.Visible AndAlso Not k.InvokeRequired)
            Assert.Same(frm, key.Owner)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutADebuggerTheFormAndItsComparerSayNoAccess()
        WithDatabase(Sub(dir)
                         Using a As New Answerer, frm As New frmDataEntry
                             ' With no debugger attached, the Shown handler shows the message and
                             ' the form disposes itself, as IsDisposed confirms below.
                             Click(frm, "frmDataEntry_Shown")
                             Assert.Equal("No access to this form !", a.Messages(0))
                             ' (before the gate the typed adapters fill the typed dataset)
                             Dim svc = DirectCast(M(frm, "StDataSet1"), DataSet).Tables("Tbl_Service")
                             ' 16 service rows; service 14 has one abatement notification with
                             ' serials 10 and 11, reached through the dataset's relations.
                             Assert.Equal(16, svc.Rows.Count)
                             Dim tour = svc.Select("ID = 14")(0).GetChildRows("Abt_Notification_Service").Single()
                             Assert.Equal({"10", "11"}, tour.GetChildRows("Abt_SlNo_Abt_Notification").Select(Function(r) CStr(r("SerialNo"))))
                             Assert.True(frm.IsDisposed)
                         End Using
                         Using a As New Answerer, frm As New frmDataEntry
                             ' The comparer button gives the same refusal and nothing else.
                             Click(frm, "btnAbtComparer_Click")
                             Assert.Equal({"No access to this form !"}, a.Messages)
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub NotificationsScreenListsTheExemptionsOfTheChosenServiceAndItsLookupFilters()
        WithDatabase(Sub(dir)
                         Using frm As New frmNotifications
                             ' SelectedValue 6L picks service 6; its exemption list then shows
                             ' 25/2012-ST with two serials.
                             DirectCast(M(frm, "cmbServices"), ComboBox).SelectedValue = 6L
                             Assert.Equal("25/2012-ST", DirectCast(M(frm, "lstExcNot"), ListBox).Text)
                             Assert.Equal(2, DirectCast(M(frm, "lstExcSlNo"), ListBox).Items.Count)
                             Dim lukUp = DirectCast(M(frm, "frmLukUp"), frmCustomLukUp)
                             ' The lower-case filter still finds "Goods Transport Agency
                             ' Services", and it is the only service that matches.
                             DirectCast(M(lukUp, "txtFilter"), TextBox).Text = "goods"
                             Assert.Equal("Goods Transport Agency Services", lukUp.LukUpSource.SourceDataView.Cast(Of DataRowView).Single()("Service"))
                         End Using
                     End Sub)
    End Sub
End Class
