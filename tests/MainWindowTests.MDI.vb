Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

Partial Public Class MainWindowTests

    Private Const AnyMember As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ''' <summary>
    ''' Calls a method of any visibility by name and returns its result, or Nothing for a Sub.
    ''' GetMethod throws AmbiguousMatchException if the name is overloaded.
    ''' </summary>
    Private Shared Function Run(ByVal o As Object, ByVal Method As String, ParamArray Args() As Object) As Object
        Return o.GetType().GetMethod(Method, AnyMember).Invoke(o, Args)
    End Function

    ''' <summary>
    ''' Reads a property of any visibility and converts it to T.
    ''' </summary>
    Private Shared Function Member(Of T)(ByVal o As Object, ByVal Name As String) As T
        Return CType(o.GetType().GetProperty(Name, AnyMember).GetValue(o), T)
    End Function

    ' Answers each message box (a form under Mono) of this thread with Answer, else its first button; other dialogs
    ' go to OnDialog.
    Private Class Answers
        Implements IDisposable
        Private WithEvents Tmr As New Timer With {.Interval = 50, .Enabled = True}
        ''' <summary>
        ''' Seen makes each dialog get handled once, even while it stays open over several ticks.
        ''' </summary>
        Private ReadOnly Seen As New HashSet(Of Form)
        ''' <summary>
        ''' By default a box gets "No" and any other dialog is closed unanswered.
        ''' </summary>
        Public Answer As String = "No", OnDialog As Action(Of Form) = Sub(f) f.Close()
        Public ReadOnly Captions As New List(Of String)

        Private Sub Tmr_Tick() Handles Tmr.Tick
            ' Only forms of this thread that are visible and modal are taken. Seen.Add returns
            ' False for forms already handled, so the filter both checks and records.
            For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not x.InvokeRequired AndAlso x.Visible AndAlso x.Modal AndAlso Seen.Add(x)).ToList()
                If f.GetType().Name.Contains("MessageBox") Then
                    Captions.Add(f.Text)
                    ' OrderBy sorts False before True, so the button matching Answer comes first,
                    ' or the first button if none matches. For example, Answer "Cancel" on
                    ' Yes/No/Cancel picks Cancel.
                    Dim b = f.Controls.OfType(Of Button)().OrderBy(Function(x) x.Text.Replace("&", "") <> Answer).First()
                    ' The click is queued rather than run inside the tick.
                    f.BeginInvoke(New MethodInvoker(AddressOf b.PerformClick))
                Else
                    ' OnDialog is also queued on the dialog, so a test can replace it before the
                    ' dialog appears.
                    f.BeginInvoke(New MethodInvoker(Sub() OnDialog(f)))
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Tmr.Dispose()
        End Sub
    End Class

    ' The main window shown (the runner's first argument is no return file: its message is answered), its dialog
    ' on a sample register, and a new sample return.
    Private Sub WithMainWindow(ByVal Year As String, ByVal Body As Action(Of frmParentMDI, clsReturn, Answers, ClosableTabControl))
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName, db = ""
        Try
            Using mdi As New frmParentMDI, dlg As New frmProjectDialog(SampleRegister(db)), boxes As New Answers
                ' The return is made on the dialog before the main window is shown.
                Dim made = NewSampleReturn(dlg, folder, Year)
                ' The prepared dialog is put into the main window's private field, so the window
                ' uses it instead of its own.
                mdi.GetType().GetField("_ProjectDialogForm", AnyMember).SetValue(mdi, dlg)
                mdi.Show()
                ' Pumps pending messages so the window is fully shown before the return form
                ' opens.
                Application.DoEvents()
                Run(mdi, "ShowST3ReturnForm", made)
                Body(mdi, made, boxes, Member(Of ClosableTabControl)(mdi, "ClosableTabControl1"))
            End Using
        Finally
            ' Removes recent-file entries that point into the temp folder and saves, so the
            ' settings file keeps none of them.
            clsGlobals.MySettings.RecentFiles.RemoveAll(Function(r) r.FullFileName.StartsWith(folder))
            clsGlobals.MySettings.Save()
            Directory.Delete(folder, True)
            If db <> "" Then File.Delete(db)
        End Try
    End Sub

    <Fact>
    Public Sub NewReturnOpensInATabIsSavedClosedByItsTabButtonAndOpensAgainFromItsFile()
        WithMainWindow("2015-2016",
            Sub(mdi, made, boxes, tabs)
                ' The tab text is the client name padded with trailing spaces.
                Assert.Equal("SAMPLE ASSESSEE     ", tabs.SelectedTab.Text)
                ' Opening the return added it as the last entry of the saved recent files.
                Assert.Equal(made.ReturnFileName, clsSettings.Load().RecentFiles.Last().FullFileName)
                ' Deleting the file first proves that SaveAllReturns writes it again.
                File.Delete(made.ReturnFileName)
                Run(mdi, "SaveAllReturns")
                Assert.True(File.Exists(made.ReturnFileName))

                ' A left mouse-up 2 pixels inside tab 0's close button.
                Dim r = tabs.GetCloseButtonRect(0)
                Run(tabs, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, r.X + 2, r.Y + 2, 0))
                Dim stopAt = Now.AddSeconds(5)
                ' Closing may finish only after queued messages run, so they are pumped for up to
                ' 5 seconds.
                While tabs.TabCount > 0 AndAlso Now < stopAt
                    Application.DoEvents()
                End While
                ' On failure the message lists the captions of the boxes that were answered.
                Assert.True(tabs.TabCount = 0, "message boxes: " & String.Join(" | ", boxes.Captions))
                Assert.False(mdi.ExistInFilesOpenedList(made.ReturnFileName))
                ' TabbedForms, keyed by window handle, is emptied when the tab closes.
                Assert.Empty(Member(Of Dictionary(Of IntPtr, frmST3Return))(mdi, "TabbedForms"))
                ' As the command line's first argument is opened.
                Run(mdi, "OpenProjectFileWithoutProjectDialogForm", made.ReturnFileName, "", False)
                Assert.True(mdi.ExistInFilesOpenedList(made.ReturnFileName))
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksToSaveTheOpenReturnsAndCancelKeepsThemUnsaved()
        WithMainWindow("2015-2016",
            Sub(mdi, made, boxes, tabs)
                File.Delete(made.ReturnFileName)
                ' Cancel answers the exit question.
                boxes.Answer = "Cancel"
                ' ExitApp returns False when the exit is cancelled.
                Assert.False(CBool(Run(mdi, "ExitApp")))
                Assert.Equal("Exit", boxes.Captions.Last())
                Assert.False(File.Exists(made.ReturnFileName))
            End Sub)
    End Sub

    <Fact>
    Public Sub ShortcutKeysGoToTheSelectedReturnAndCtrlLeftMovesBackOnePart()
        WithMainWindow("2015-2016",
            Sub(mdi, made, boxes, tabs)
                ' The selected tab's first control holds the return's own TabControl1 of parts.
                Dim parts = CType(tabs.SelectedTab.Controls(0).Controls.Find("TabControl1", True).First(), TabControl)
                parts.SelectedIndex = 2
                ' Ctrl-Left moves the parts from index 2 back to 1.
                Member(Of ToolStripMenuItem)(mdi, "CtrlLEftToolStripMenuItem").PerformClick()
                Assert.Equal(1, parts.SelectedIndex)
                ' Ctrl-W closes the selected return's tab.
                Member(Of ToolStripMenuItem)(mdi, "CtrlWToolStripMenuItem").PerformClick()
                Assert.Equal(0, tabs.TabCount)
                Assert.Empty(Member(Of Dictionary(Of IntPtr, frmST3Return))(mdi, "TabbedForms"))
            End Sub)
    End Sub

    <Fact>
    Public Sub OnePersonCompanyIsAskedOnOpeningAndWithoutAnAnswerNothingOpens()
        WithMainWindow("2016-2017",
            Sub(mdi, made, boxes, tabs)
                ' WithMainWindow's dialog was closed unanswered.
                Assert.Equal(0, tabs.TabCount)
                Assert.Equal(clsReturn.enmOnePersonCompanyCheck.UNCHECKED, made.OnePersonCompanyCheckState)
                ' This time the dialog is answered: "No" is picked in cmbOnePerson and OK is
                ' pressed.
                boxes.OnDialog = Sub(f)
                                     Dim cmb = f.Controls.Find("cmbOnePerson", True).OfType(Of ComboBox)().Single()
                                     cmb.SelectedIndex = cmb.FindStringExact("No")
                                     f.Controls.Find("OK_Button", True).OfType(Of Button)().Single().PerformClick()
                                 End Sub
                Run(mdi, "ShowST3ReturnForm", made)
                Assert.Equal(1, tabs.TabCount)
                Assert.Equal(clsReturn.enmOnePersonCompanyCheck.NOTONEPERSON, made.OnePersonCompanyCheckState)
                ' The file as it was before the answer is kept.
                Assert.True(File.Exists(made.FileBefOnePersStateChange.Single()))
                ' Both kept copies are deleted here.
                File.Delete(made.FileBefOnePersStateChange.Single())
                File.Delete(made.AppDataFileBefOnePStateChange.Single())
            End Sub)
    End Sub

End Class
