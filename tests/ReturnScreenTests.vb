Imports System.Reflection
Imports System.Windows.Forms

Public Class ReturnScreenTests

    ' A return (by default 2015-2016 October-March) with one service the assessee provides, open in its screen.
    Private Shared Function OpenScreen(ByRef r As clsReturn, Optional ByVal Year As String = "2015-2016", Optional ByVal Period As String = clsPartA.ReturnPeriodOctMar) As frmST3Return
        r = New clsReturn
        r.InitNew()
        With r.PartA
            .ReturnType = clsPartA.OriginalReturn
            .STCNumber = "AAAPL1234CST001"
            .AssesseeName = "SAMPLE ASSESSEE"
            .FinancialYear = Year
            .ReturnPeriod = Period
            .LargeTaxPayer = clsPartA.No
            .Constitution = "Registered Public Limited Company"
        End With
        Dim svc As New clsServicePart With {.ServiceName = "Renting", .SubClause = "(zzzz)", .ServiceID = "1"}
        r.ServicePart.Add(svc)
        svc.A10_1 = clsServicePart.Yes
        Dim frm As New frmST3Return
        GetType(frmST3Return).GetMethod("Init", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(frm, Nothing)
        frm.Show()
        frm.ST3Return = r
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Function Find(Of T As Control)(ByVal frm As Form, ByVal Name As String) As T
        Return CType(frm.Controls.Find(Name, True).Single(), T)
    End Function

    ' Runs an action; each modal window it opens is handed to OnModal (by default closed) and its type named.
    Private Shared Function Closing(ByVal Action As Action, Optional ByVal OnModal As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList
                                   seen.Add(f.GetType.Name)
                                   If OnModal Is Nothing Then f.Close() Else OnModal(f)
                               Next
                           End Sub
        t.Start()
        Action()
        t.Stop()
        Return seen
    End Function

    ' Clicks a button or menu item of the screen: its WithEvents members, reached by name.
    Private Shared Function Click(ByVal frm As frmST3Return, ByVal Item As String, Optional ByVal OnModal As Action(Of Form) = Nothing) As List(Of String)
        Dim member = GetType(frmST3Return).GetProperty(Item, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(frm)
        Return Closing(Sub()
                           If TypeOf member Is Button Then CType(member, Button).PerformClick() Else CType(member, ToolStripItem).PerformClick()
                       End Sub, OnModal)
    End Function

    <Fact>
    Public Sub AReturnOpensInItsScreen()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Assert.Same(r, frm.ST3Return)
            Assert.Equal("AAAPL1234CST001", Find(Of TextBox)(frm, "txtSTCNo").Text)
        End Using
    End Sub

    <Fact>
    Public Sub FiguresTypedIntoB1ReachTheServiceAndItsTotal()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Dim tabs = Find(Of TabControl)(frm, "TabControl1")
            Assert.Contains(tabs.TabPages.Cast(Of TabPage), Function(p) p.Name = "TabPageB1")
            tabs.SelectedTab = tabs.TabPages("TabPageB1")
            Dim box = Find(Of TextBox)(frm, "ntbB1_1_0")
            Assert.Empty(Closing(Sub()
                                     box.Focus()
                                     box.Text = "1,000"
                                     Find(Of TextBox)(frm, "ntbB1_1_1").Focus()
                                     frm.ValidateChildren()
                                 End Sub))
            Dim b1 = r.ServicePart(0).ProviderCalculator
            Assert.Equal(1000.0, b1.B1_1_First)
            Assert.Equal(1000.0, b1.B1_1_Total)
        End Using
    End Sub

    <Fact>
    Public Sub BackAndNextWalkTheParts()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Dim tabs = Find(Of TabControl)(frm, "TabControl1")
            Assert.Equal("TabPageA1", tabs.SelectedTab.Name)
            Click(frm, "btnNext")
            Assert.Equal("TabPageA2", tabs.SelectedTab.Name)
            Click(frm, "NextToolStripButton")
            Assert.Equal("TabPageB1", tabs.SelectedTab.Name)
            Click(frm, "btnBack")
            Click(frm, "BackToolStripMenuItem")
            Assert.Equal("TabPageA1", tabs.SelectedTab.Name)
            Click(frm, "btnBack")
            Assert.Equal("TabPageA1", tabs.SelectedTab.Name)
        End Using
    End Sub

    <Fact>
    Public Sub ValidateShowsTheErrorsOfTheCurrentPart()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            r.PartA.ReturnType = clsPartA.PleaseSelect
            Assert.Contains("ErrorDialog", Click(frm, "btnValidate"))
        End Using
    End Sub

    ' Save writes under the return's name; Save As under the name typed into its file dialog.
    <Fact>
    Public Sub SaveAndSaveAsWriteTheReturnFile()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath, "rs" & Guid.NewGuid.ToString("N"))).FullName
            r.ReturnFileName = IO.Path.Combine(folder, "a.st3")
            Assert.Empty(Click(frm, "SaveToolStripButton"))
            Dim newName = IO.Path.Combine(folder, "b.st3")
            Click(frm, "SaveAsToolStripMenuItem", Sub(dlg)
                                                      dlg.ActiveControl.Text = newName
                                                      dlg.AcceptButton.PerformClick()
                                                  End Sub)
            Assert.Equal(newName, r.ReturnFileName)
            For Each f In {"a", "b"}
                Dim back = clsReturn.Deserialize(IO.Path.Combine(folder, f & ".st3"), "")
                Assert.Equal("AAAPL1234CST001", back.STCNumber)
                Assert.Equal("Renting", back.ServicePart(0).ServiceName)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub GenerateXmlWithoutValidationWritesTheUploadFile()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath, "rs" & Guid.NewGuid.ToString("N"))).FullName
            clsGlobals.MySettings.XmlSettings.XmlOutputLocation = folder
            r.ReturnFileName = IO.Path.Combine(folder, "r.st3")
            Click(frm, "GenerateXmlWithoutValidationToolStripMenuItem")
            Assert.Contains("AAAPL1234CST001", IO.File.ReadAllText(IO.Directory.GetFiles(folder, "*.xml").Single))
        End Using
    End Sub

    ' F8 validates a new return and writes its year's format (V6 tool 5.10, V4 tool 5.5) with the
    ' typed values; the only box is the success note.
    <Theory>
    <InlineData("2016-2017", clsPartA.ReturnPeriodAprSep, "5.10", "20/10/2016")>
    <InlineData("2014-2015", clsPartA.ReturnPeriodOctMar, "5.5", "20/04/2015")>
    Public Sub F8ValidatesAndWritesTheUploadFileOfTheYearsFormat(ByVal Year As String, ByVal Period As String, ByVal ToolVer As String, ByVal FiledOn As String)
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r, Year, Period)
            Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath, "rs" & Guid.NewGuid.ToString("N"))).FullName
            clsGlobals.MySettings.XmlSettings.XmlOutputLocation = folder
            r.ReturnFileName = IO.Path.Combine(folder, "r.st3")
            r.AssesseeDatabaseRow = New clsAssesseeInfo("21", "SAMPLE ASSESSEE", "AAAPL1234CST001", "", "", "", "", "", "", "", "", "", "")
            ' A2's answers, set on the service.
            With r.ServicePart(0) : .A10_2 = clsServicePart.No : .A10_3 = clsServicePart.No : .A10_4 = clsServicePart.No : End With
            Dim tabs = Find(Of TabControl)(frm, "TabControl1")
            tabs.SelectedTab = tabs.TabPages("TabPageK")
            For Each box In {"txtName", "txtPlace"}
                Find(Of TextBox)(frm, box).Focus()
                Find(Of TextBox)(frm, box).Text = If(box = "txtName", "A. SIGNER", "MUMBAI")
            Next
            Find(Of DateTimePicker)(frm, "dtpDate").Focus()
            Find(Of DateTimePicker)(frm, "dtpDate").Value = Date.ParseExact(FiledOn, "dd/MM/yyyy", Nothing)
            Dim boxes As New List(Of String)
            Click(frm, "GenerateXmlToolStripMenuItem", Sub(f)
                                                           boxes.Add(f.Text)
                                                           f.Close()
                                                       End Sub)
            Assert.Equal({"Success"}, boxes)
            Dim ret = System.Xml.Linq.XDocument.Load(IO.Directory.GetFiles(folder, "*.xml").Single).Root.Element("RETURN")
            Assert.Equal(ToolVer, ret.Attribute("ToolVer").Value)
            Dim header = ret.Element("HEADER-DATA"), k = ret.Descendants("SELF-ASSESSMENT-MEMORANDUM").Single
            Assert.Equal({"AAAPL1234CST001", Year, Period}, {"STC-NUMBER", "FINANCIAL-YEAR", "RETURN-PERIOD"}.Select(Function(n) header.Element(n).Value))
            Assert.Equal({"A. SIGNER", "MUMBAI", FiledOn}, {"NAME", "PLACE", "DATE"}.Select(Function(n) k.Element(n).Value))
        End Using
    End Sub

    <Fact>
    Public Sub F4OpensTheProperties()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Assert.Equal({"frmProperties"}, Click(frm, "PropertiesToolStripMenuItem"))
        End Using
    End Sub

    ' Mono raises no TextChanged for a pick in a drop-down list; the pick still reaches the service.
    <Fact>
    Public Sub APickInADropDownListReachesTheService()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Dim tabs = Find(Of TabControl)(frm, "TabControl1")
            tabs.SelectedTab = tabs.TabPages("TabPageA2")
            Dim cmb = Find(Of ComboBox)(frm, "cmbReceiverUnder68")
            cmb.Focus()
            cmb.SelectedIndex = cmb.FindStringExact(clsServicePart.Yes)
            Assert.Equal(clsServicePart.Yes, r.ServicePart(0).A10_2)
            Assert.Contains(tabs.TabPages.Cast(Of TabPage), Function(p) p.Name = "TabPageB2")
        End Using
    End Sub

    <Fact>
    Public Sub ATotalTheReturnComputesShowsOnScreen()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Dim tabs = Find(Of TabControl)(frm, "TabControl1")
            tabs.SelectedTab = tabs.TabPages("TabPageC")
            For Each box In {"ntbC1_0", "ntbC1_1"}
                Find(Of TextBox)(frm, box).Focus()
                Find(Of TextBox)(frm, box).Text = If(box = "ntbC1_0", "1000", "2500")
            Next
            Find(Of TextBox)(frm, "ntbC1_1_0").Focus()
            Assert.Equal(3500.0, r.PartC.C1_Total)
            Assert.Equal("3,500", Find(Of TextBox)(frm, "ntbC1_Total").Text)
        End Using
    End Sub

    ' Mono's Form.Validate commits nothing, and the toolbar takes no focus.
    <Fact>
    Public Sub TheBoxBeingEditedReachesTheReturnOnToolbarValidate()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Dim box = Find(Of TextBox)(frm, "txtAssesseeName")
            box.Focus()
            box.Text = "NEW NAME"
            Click(frm, "ValidateToolStripButton")
            Assert.Equal("NEW NAME", r.PartA.AssesseeName)
        End Using
    End Sub

    <Fact>
    Public Sub TheInterestCalculatorsRowsCanBeSeen()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Dim tabs = Find(Of TabControl)(frm, "TabControl1")
            tabs.SelectedTab = tabs.TabPages("TabPageG")
            Find(Of CheckBox)(frm, "chkInterest").Checked = True
            Dim calc = GetType(frmST3Return).GetProperty("InterestCalculatorControl1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(frm)
            Dim grid = CType(calc.GetType().GetProperty("DataGridView1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(calc), DataGridView)
            Dim open = grid.Rows.Cast(Of DataGridViewRow).Where(Function(x) Not x.ReadOnly).ToList
            Assert.NotEmpty(open)
            Assert.All(open, Sub(x) Assert.True(x.Height >= grid.Font.Height))
            ' An October-March return edits only the rows of its own half-year.
            Assert.All(open, Sub(x) Assert.DoesNotContain(x.Cells(1).Value.ToString.ToLower, {"apr-jun", "jul-sep", "april", "may", "june", "july", "august", "september"}))
        End Using
    End Sub

End Class
