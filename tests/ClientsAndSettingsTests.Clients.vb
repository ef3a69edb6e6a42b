Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

Partial Public Class ClientsAndSettingsTests

    ''' <summary>
    ''' Gets the form's toolbar button through its non-public instance property and clicks it, so
    ''' the form's own handler runs as on a user's click. The cast throws if the property holds
    ''' anything but a ToolStripButton.
    ''' </summary>
    Private Shared Sub Click(frm As Form, button As String)
        DirectCast(frm.GetType().GetProperty(button, NP).GetValue(frm), ToolStripButton).PerformClick()
    End Sub

    <Fact>
    Public Sub ClientIsAddedWithItsAddressFoundThroughSearchEditedAndDeleted()
        Dim dir = NewFolder(True), r As New clsRegister(ConnStr(dir)), oldBackup = clsGlobals.MySettings.XmlSettings.BackupLocation
        clsGlobals.MySettings.XmlSettings.BackupLocation = dir
        Try
            ' Three boxes are answered in order: OK and OK for the two saves, then Yes for the
            ' delete question. The Answerer must exist before the first click that can raise a
            ' box.
            Using frm As New frmClients(r), boxes As New Answerer(DialogResult.OK, DialogResult.OK, DialogResult.Yes)
                frm.Show()
                Click(frm, "NewToolStripButton")
                Ctl(Of TextBox)(frm, "txtAssesseeName").Text = "ZZ TRADERS"
                Dim code = Ctl(Of TextBox)(frm, "txtClientCode").Text
                ' The generated code is the name's first two letters, four digits and two
                ' capitals, for example ZZ1234AB.
                Assert.Matches("^ZZ[0-9]{4}[A-Z]{2}$", code)
                Ctl(Of ComboBox)(frm, "cmbConstitution").SelectedIndex = 2
                Ctl(Of CheckBox)(frm, "chkGAR7Required").Checked = True
                ' Each entry is split on "=" into a control name and its text; none of these
                ' values holds a second "=".
                For Each kv In {"txtSTCNo=AAAAA1111AST009", "txtACESUname=zzuser", "txtACESPw=secret1", "txtACESPwRetype=secret1", "txtAddress1=1 MAIN ROAD",
                                "txtAddress2=TOWN", "txtPhone=9876543210", "txtPIN=600002", "txtCommName=COMM", "txtDivision=02", "txtRange=03"}
                    Ctl(Of TextBox)(frm, kv.Split("="c)(0)).Text = kv.Split("="c)(1)
                Next
                Click(frm, "SaveToolStripButton")
                ' Single fails unless exactly one register row carries the new code.
                Dim row = r.SearchDataSet.Tables("Tbl_Register").Select("Code = '" & code & "'").Single(), id = CLng(row("ID"))
                Assert.Equal("Limited Liability Partnership", row("Constitution"))
                ' The ACES user name typed on the form must not be written into Description.
                Assert.DoesNotContain("zzuser", row("Description").ToString())
                Assert.Equal("1 MAIN ROAD", r.SearchDataSet.Tables("Tbl_Address").Select("RegisterID = " & id).Single()("AddressLine1"))
                ' Saving leaves exactly one ST3Client backup file, with a suffix after the name,
                ' in the folder.
                Assert.Single(Directory.GetFiles(dir, "ST3Client *.sdf"))

                ' Search: the user picks the new client and presses OK.
                Click(frm, "ResetToolStripButton")
                ' The search dialog is held in a non-public field. Its Shown handler must be
                ' attached before the search click opens it.
                Dim search As frmSearch = frm.GetType().GetField("SerachForm", NP).GetValue(frm)
                ' BeginInvoke waits until Shown has finished, then moves the list to the new code
                ' and presses OK, so the search click returns with that client chosen.
                AddHandler search.Shown, Sub() search.BeginInvoke(Sub()
                                                                      search.BindSource.Position = search.BindSource.Find("Code", code)
                                                                      Ctl(Of Button)(search, "OK_Button").PerformClick()
                                                                  End Sub)
                Click(frm, "SearchToolStripButton")
                Assert.Equal(id, search.SelectedID)
                Assert.Equal("Partnership/Limited Liability Partnership", Ctl(Of ComboBox)(frm, "cmbConstitution").Text)
                Assert.Equal("zzuser", Ctl(Of TextBox)(frm, "txtACESUname").Text)
                Assert.True(Ctl(Of CheckBox)(frm, "chkGAR7Required").Checked)

                Click(frm, "EditToolStripButton")
                Ctl(Of TextBox)(frm, "txtAssesseeName").Text = "ZZ TRADING CO"
                Click(frm, "SaveToolStripButton")
                ' The edit renamed the existing row instead of adding one, so only the sample
                ' assessee and this client remain.
                Assert.Equal({"SAMPLE ASSESSEE", "ZZ TRADING CO"}, r.SearchDataSet.Tables("Tbl_Register").Rows.Cast(Of DataRow).Select(Function(x) x("AssesseeName")))

                Click(frm, "DeleteToolStripButton")
                Assert.DoesNotContain(code, r.getCustomerCodeArray())
                Assert.Empty(r.SearchDataSet.Tables("Tbl_Address").Select("RegisterID = " & id))
                ' The captions show that each save and the delete raised exactly one box.
                Assert.Equal({"Success", "Success", "delete?"}, boxes.Captions)
            End Using
        Finally
            ' The backup location is shared with the other tests, so it is put back even when an
            ' assertion fails.
            clsGlobals.MySettings.XmlSettings.BackupLocation = oldBackup
            Directory.Delete(dir, True)
        End Try
    End Sub

End Class
