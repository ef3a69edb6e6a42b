Imports System.IO
Imports System.Windows.Forms

Partial Public Class MainWindowTests

    ''' <summary>
    ''' Finds the one control of that name anywhere on the form and casts it; Single throws on none
    ''' or several.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal frm As Form, ByVal Name As String) As T
        Return CType(frm.Controls.Find(Name, True).Single(), T)
    End Function

    ' The register on a copy of the shipped database (sample client ID 21).
    Private Shared Function SampleRegister(ByRef Db As String) As clsRegister
        ' The copy's path goes back through ByRef so the caller can delete it.
        Db = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".sdf")
        File.Copy(Path.Combine(Path.GetDirectoryName(GetType(MainWindowTests).Assembly.Location), "SLDMMXIV.sdf"), Db)
        Return New clsRegister("Data Source=" & Db & ";Encrypt Database=True;Password=YOUR_DATABASE_PASSWORD;File Mode=Read Write;Persist Security Info=False;")
    End Function

    ' The New page filled in as a user does.
    Private Shared Function NewSampleReturn(ByVal dlg As frmProjectDialog, ByVal Folder As String, ByVal Year As String) As clsReturn
        ' NewOnly limits the dialog to its New page.
        dlg.PageToShow = enmShowNewOpenPage.NewOnly
        dlg.Show()
        Dim client = Find(Of ComboBox)(dlg, "cmbClient"), period = Find(Of ComboBox)(dlg, "cmbReturnPeriod")
        ' FindStringExact returns -1 if the text is not listed, which leaves nothing selected.
        client.SelectedIndex = client.FindStringExact("SAMPLE ASSESSEE")
        period.SelectedIndex = period.FindStringExact(clsPartA.ReturnPeriodOctMar)
        Find(Of ComboBox)(dlg, "cmbFinancialYear").Text = Year
        Find(Of TextBox)(dlg, "txtDirectory").Text = Folder
        Find(Of Button)(dlg, "OK_Button").PerformClick()
        ' OK as the result means the dialog accepted the entries and made the return it exposes.
        Assert.Equal(DialogResult.OK, dlg.DialogResult)
        ' Hidden, not closed, so ReturnObject stays available and the dialog can be reused.
        dlg.Hide()
        Return dlg.ReturnObject
    End Function

    <Fact>
    Public Sub NewReturnForTheSampleClientIsWrittenAndOpensAgainFromItsFile()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName, db = ""
        Try
            Using dlg As New frmProjectDialog(SampleRegister(db))
                Dim made = NewSampleReturn(dlg, folder, "2015-2016"), err = ""
                Assert.Equal("Proprietorship/Individual", made.Constitution)
                Assert.Equal(enmST_Return_Period.October_March, made.ReturnPeriod)
                Assert.Equal(clsPartA.Yes, made.PartA.LargeTaxPayer)
                ' Reopening the written file reloads ReturnObject, which the checks below read.
                Assert.True(dlg.ValidateAndOpenReturnFile(made.ReturnFileName, err, False), err)
                Assert.Equal("AAAAA0000AST001", dlg.ReturnObject.STCNumber)
                Assert.Equal("2015-2016", dlg.ReturnObject.FinancialYear)
                ' 21 is the sample client's ID in the shipped database.
                Assert.Equal("21", dlg.ReturnObject.AssesseeDatabaseRow.AssesseeID)
                ' A missing file fails and puts "not found" in err.
                Assert.False(dlg.ValidateAndOpenReturnFile(Path.Combine(folder, "none"), err, False))
                Assert.Contains("not found", err)
            End Using
        Finally
            Directory.Delete(folder, True)
            File.Delete(db)
        End Try
    End Sub

End Class
