Imports System.Reflection
Imports System.Windows.Forms

Public Class ReturnScreenTests

    ' A return (by default 2015-2016 October-March) with one service the assessee provides (or, new, none), open in its screen.
    Private Shared Function OpenScreen(ByRef r As clsReturn, Optional ByVal WithService As Boolean = True, Optional ByVal Year As String = "2015-2016", Optional ByVal Period As String = clsPartA.ReturnPeriodOctMar) As frmST3Return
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
        If WithService Then
            Dim svc As New clsServicePart With {.ServiceName = "Renting", .SubClause = "(zzzz)", .ServiceID = "1"}
            r.ServicePart.Add(svc)
            svc.A10_1 = clsServicePart.Yes
        End If
        Return ShowScreen(r)
    End Function

    ' A return shown in its screen, as the main window shows it.
    Private Shared Function ShowScreen(ByVal r As clsReturn) As frmST3Return
        Dim frm As New frmST3Return
        GetType(frmST3Return).GetMethod("Init", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(frm, Nothing)
        frm.Show()
        frm.ST3Return = r
        Application.DoEvents()
        Return frm
    End Function

    ' Adds a service as a user does: A1's ADD, the shipped database's list narrowed by the name typed, OK.
    Private Shared Function AddService(ByVal frm As frmST3Return, ByVal Name As String) As clsServicePart
        Dim folder = GetType(clsST3Data).Assembly.GetType("EvsaTia.clsGlobals").GetField("m_DatabaseFolder", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim old = folder.GetValue(Nothing)
        folder.SetValue(Nothing, IO.Path.GetDirectoryName(GetType(ReturnScreenTests).Assembly.Location))
        Try
            Assert.Equal({"frmAddServiceDialog"}, Click(frm, "ButtonAddService1", Sub(dlg)
                                                                                  If TypeOf dlg Is frmAddServiceDialog Then Find(Of TextBox)(dlg, "txtFind").Text = Name
                                                                                  Accept(dlg)
                                                                              End Sub))
        Finally
            folder.SetValue(Nothing, old)
        End Try
        Return frm.CurrentServicePart
    End Function

    ' Answers a dialog with its OK button, a message box with its Yes; closes any other.
    Private Shared Sub Accept(ByVal dlg As Form)
        Dim ok = dlg.Controls.Find("OK_Button", True).Concat(dlg.Controls.OfType(Of Button).Where(Function(b) b.Text.Replace("&", "") = "Yes")).FirstOrDefault()
        If ok Is Nothing Then dlg.Close() Else CType(ok, Button).PerformClick()
    End Sub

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

    ' A control of the screen, also on a page not shown: its WithEvents member, reached by name.
    Private Shared Function Member(Of T)(ByVal frm As frmST3Return, ByVal Name As String) As T
        Return CType(GetType(frmST3Return).GetProperty(Name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(frm), T)
    End Function

    ' Clicks a button or menu item of the screen: its WithEvents members, reached by name.
    Private Shared Function Click(ByVal frm As frmST3Return, ByVal Item As String, Optional ByVal OnModal As Action(Of Form) = Nothing) As List(Of String)
        Dim member = GetType(frmST3Return).GetProperty(Item, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(frm)
        Return Closing(Sub()
                           If TypeOf member Is Button Then CType(member, Button).PerformClick() Else CType(member, ToolStripItem).PerformClick()
                       End Sub, OnModal)
    End Function

    ' A mouse button pressed and let go over a point of a control.
    Private Shared Sub Press(ByVal c As Control, ByVal Button As MouseButtons, ByVal X As Integer, ByVal Y As Integer)
        Dim at As New MouseEventArgs(Button, 1, X, Y, 0)
        For Each name In {"OnMouseDown", "OnMouseUp"}
            GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {at})
        Next
    End Sub

    ' Picks a part's page of the screen, as a click on its tab does.
    Private Shared Sub ShowPage(ByVal frm As frmST3Return, ByVal Page As String)
        Dim tabs = Find(Of TabControl)(frm, "TabControl1")
        tabs.SelectedTab = tabs.TabPages(Page)
    End Sub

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
            ' Typed as on a bill, an amount keeps its decimal point: 2000.40 is taken as 2000, not 200040.
            Dim second = Find(Of TextBox)(frm, "ntbB1_1_1")
            Assert.Empty(Closing(Sub()
                                     second.Text = "Rs. 2,000.40"
                                     box.Focus()
                                     frm.ValidateChildren()
                                 End Sub))
            Dim b1 = r.ServicePart(0).ProviderCalculator
            Assert.Equal(1000.0, b1.B1_1_First)
            Assert.Equal(2000.0, b1.B1_1_Second)
            Assert.Equal(3000.0, b1.B1_1_Total)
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
        Using frm = OpenScreen(r, Year:=Year, Period:=Period)
            Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath, "rs" & Guid.NewGuid.ToString("N"))).FullName
            clsGlobals.MySettings.XmlSettings.XmlOutputLocation = folder
            r.ReturnFileName = IO.Path.Combine(folder, "r.st3")
            r.AssesseeDatabaseRow = New clsAssesseeInfo("21", "SAMPLE ASSESSEE", "AAAPL1234CST001", "", "", "", "", "", "", "", "", "", "")
            ' A2's answers, set on the service.
            With r.ServicePart(0) : .A10_2 = clsServicePart.No : .A10_3 = clsServicePart.No : .A10_4 = clsServicePart.No : End With
            ShowPage(frm, "TabPageK")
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

    ' Mono's grid commits a cell without its CellParsing and a combo cell without its ValueMember: a
    ' challan's quarter picked and its amount typed with grouping still reach Part H.
    <Fact>
    Public Sub AChallanPickedAndTypedIntoH1ReachesPartH()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Dim tabs = Find(Of TabControl)(frm, "TabControl1")
            tabs.SelectedTab = tabs.TabPages("TabPageH")
            Assert.Empty(Click(frm, "tsbH1Add1"))
            Dim g = Member(Of DataGridView)(frm, "dgvHChallan")
            g.Focus()
            g.CurrentCell = g.Rows(0).Cells("colH1Period")
            g.BeginEdit(True)
            Dim cmb = CType(g.EditingControl, ComboBox)
            cmb.SelectedIndex = cmb.FindStringExact("Apr-Jun")
            ' The amount's cell clicked, "14,000" typed, then a click outside the grid.
            Dim box = g.GetCellDisplayRectangle(g.Columns("colH1Amount").Index, 0, False)
            Press(g, MouseButtons.Left, box.X + 5, box.Y + 5)
            g.EditingControl.Text = "14,000"
            tabs.Focus()
            Dim h = r.PartH.HChallanList.Single
            Assert.Equal({CObj(enmHChallanPeriods.Apr_Jun), 14000.0}, {CObj(h.Period), h.ChallanAmount})
            ' Typed with a currency word, the amount keeps its decimals (not 150050, nor 0.15).
            Press(g, MouseButtons.Left, box.X + 5, box.Y + 5)
            g.EditingControl.Text = "Rs.1,500.50"
            tabs.Focus()
            Assert.Equal(1500.5, h.ChallanAmount)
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
            ShowPage(frm, "TabPageC")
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
            ShowPage(frm, "TabPageG")
            Find(Of CheckBox)(frm, "chkInterest").Checked = True
            Dim calc = Member(Of Object)(frm, "InterestCalculatorControl1")
            Dim grid = CType(calc.GetType().GetProperty("DataGridView1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(calc), DataGridView)
            Dim open = grid.Rows.Cast(Of DataGridViewRow).Where(Function(x) Not x.ReadOnly).ToList
            Assert.NotEmpty(open)
            Assert.All(open, Sub(x) Assert.True(x.Height >= grid.Font.Height))
            ' An October-March return edits only the rows of its own half-year.
            Assert.All(open, Sub(x) Assert.DoesNotContain(x.Cells(1).Value.ToString.ToLower, {"apr-jun", "jul-sep", "april", "may", "june", "july", "august", "september"}))
        End Using
    End Sub

    ' A new return: the service added on the screen takes an abatement and an exemption row, shown in A2's grids.
    <Fact>
    Public Sub NewReturnsServiceTakesNotificationRows()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r, False)
            Dim svc = AddService(frm, "Goods Transport")
            Assert.Equal({"frmAbatementNotificDialog"}, Click(frm, "tsbAddAbate1", AddressOf Accept))
            Assert.Equal({"frmAddNotificDialog"}, Click(frm, "tsbAddExcemp1", AddressOf Accept))
            Dim abt = svc.AbatementGridBindingList.Single(), exc = svc.ExcemptionGridBindingList.Single()
            Assert.Equal({"26/2012-ST", "7", "75"}, {abt.Notification, abt.SerialNo, CStr(abt.Percent)})
            Assert.Equal({"25/2012-ST", "21"}, {exc.Notification, exc.SerialNo})
            For Each shown In {"dgvAbatementNotifications 26/2012-ST 7", "dgvExcemptionNotifications 25/2012-ST 21"}
                Dim grid = Find(Of DataGridView)(frm, shown.Split(" "c)(0)), row = grid.Rows(0)
                Assert.Equal(shown, grid.Name & " " & row.Cells(0).FormattedValue & " " & row.Cells(1).FormattedValue)
                Assert.Equal(grid.ColumnHeadersHeight + row.Height, grid.Height)
            Next
        End Using
    End Sub

    ' A new return's service: ad valorem rows added and deleted on B1's and B2's grids, and a specific-rate row.
    <Fact>
    Public Sub NewReturnsServiceAddsAndDeletesRateRows()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r, False)
            Dim svc = AddService(frm, "Goods Transport")
            Dim b1 = svc.ProviderCalculator, b2 = svc.ReceiverCalculator
            For Each item In {"tsbB1AdvAdd1", "tsbB2AdvAdd2", "tsbB1SpcAdd1"}
                Assert.Empty(Click(frm, item))
            Next
            Dim grids = {"dgvAdvaloremRateB1", "dgvAdvaloremRateB2", "dgvSpecificRateB1"}.Select(Function(g) Member(Of DataGridView)(frm, g)).ToArray
            Assert.Equal({2, 2, 2}, {b1.AdvaloremList.Count, b2.AdvaloremList.Count, b1.SpecificList.Count})
            Assert.Equal({2, 2, 2}, grids.Select(Function(g) g.Rows.Count))
            ' B1's added row picked on the screen, then deleted; the row left can be picked.
            svc.A10_1 = clsServicePart.Yes
            ShowPage(frm, "TabPageB1")
            grids(0).Focus()
            grids(0).CurrentCell = grids(0).Rows(1).Cells(0)
            Assert.Equal({"MessageBoxForm"}, Click(frm, "tsbB1AdvDel1", AddressOf Accept))
            grids(0).CurrentCell = grids(0).Rows(0).Cells(0)
            Assert.Equal(14D, b1.AdvaloremList.Single.TaxRate)
            Assert.Equal({"MessageBoxForm"}, Click(frm, "tsbB2AdvDel2", AddressOf Accept))
            Assert.Equal({1, 1}, {b1.AdvaloremList.Count, b2.AdvaloremList.Count})
            Assert.Equal({1, 1}, grids.Take(2).Select(Function(g) g.Rows.Count))
        End Using
    End Sub

    ' A new return's service provided: amounts typed into B1 reach it and give its tax payable. (Its A10.1
    ' answer is set on the service, and a pick of the service reads it; Mono's drop-down pick is tried by
    ' APickInADropDownListReachesTheService.)
    <Fact>
    Public Sub NewReturnsB1FiguresGiveTheServiceTaxPayable()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r, False)
            Dim gta = AddService(frm, "Goods Transport")
            gta.A10_1 = clsServicePart.Yes
            Dim tour = AddService(frm, "Tour Operator")
            Find(Of ComboBox)(frm, "AServiceMouseWheelLessCombo").SelectedIndex = 0
            ShowPage(frm, "TabPageB1")
            Dim box = Find(Of TextBox)(frm, "ntbB1_1_0")
            Assert.Empty(Closing(Sub()
                                     box.Focus()
                                     box.Text = "100,000"
                                     Find(Of TextBox)(frm, "ntbB1_1_1").Focus()
                                     frm.ValidateChildren()
                                 End Sub))
            Assert.Equal(100000.0, gta.ProviderCalculator.B1_1_First)
            ' 14% on the default ad valorem row.
            Assert.Equal(14000.0, gta.ProviderCalculator.B1_17_First)
            Assert.Equal(0.0, tour.ProviderCalculator.B1_1_First)
        End Using
    End Sub

    ' A new return: the abatement calculator's gross amount reaches the service's B1.1, its Fill the abatement in B1.11.
    <Fact>
    Public Sub NewReturnsAbatementCalculatorFillsB1()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r, False), calc = Member(Of frmAbtCalculator)(frm, "frmAbtRevCalculator")
            Dim svc = AddService(frm, "Goods Transport")
            Click(frm, "tsbAddAbate1", AddressOf Accept)
            Member(Of CheckBox)(frm, "CheckBoxCalcProvider").Checked = True
            Dim gross = Find(Of TextBox)(calc, "txtGrossB1_0")
            gross.Focus()
            gross.Text = "80,000"
            Find(Of TextBox)(calc, "txtGrossB1_1").Focus()
            calc.ValidateChildren()
            Assert.Equal(80000.0, svc.ProviderCalculator.B1_1_First)
            Assert.Equal("80,000", Find(Of TextBox)(calc, "txtGrossB1_Total").Text)
            Dim abt = Find(Of DataGridView)(calc, "DataGridViewB1Abt")
            Assert.True(abt.Rows(0).Height >= abt.Font.Height)
            abt.Rows(0).Cells("AmountApplicableFirstAbt").Value = 50000.0
            GetType(frmAbtCalculator).GetMethod("LinkLabelFillB1_LinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(calc, {Nothing, Nothing})
            ' 75% of 50,000 under 26/2012-ST Sl. No. 7.
            Assert.Equal(37500.0, svc.ProviderCalculator.B1_11_First)
        End Using
    End Sub

    ' A new return: a second service added, then each service drop-down switches the current service and the parts that follow it.
    <Fact>
    Public Sub NewReturnsServicesSwitchInTheDropDowns()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r, False)
            Dim gta = AddService(frm, "Goods Transport"), tour = AddService(frm, "Tour Operator")
            Assert.Same(tour, frm.CurrentServicePart)
            ' The tour operator's B1 gets a second rate row, picked on the screen (its rate shows blank).
            Dim tabs = Find(Of TabControl)(frm, "TabControl1"), a101 = Find(Of ComboBox)(frm, "cmbProviderUnder68")
            tabs.SelectedTab = tabs.TabPages("TabPageA2")
            a101.Focus()
            a101.SelectedIndex = a101.FindStringExact(clsServicePart.Yes)
            tabs.SelectedTab = tabs.TabPages("TabPageB1")
            Click(frm, "tsbB1AdvAdd1")
            Dim grid = Member(Of DataGridView)(frm, "dgvAdvaloremRateB1")
            grid.Focus()
            grid.CurrentCell = grid.Rows(1).Cells(0)
            For Each combo In {"B1ServiceMouseWheelLessCombo", "B2ServiceMouseWheelLessCombo", "AServiceMouseWheelLessCombo"}
                Dim other = If(frm.CurrentServicePart Is gta, tour, gta)
                Member(Of ComboBox)(frm, combo).Focus()
                Member(Of ComboBox)(frm, combo).SelectedItem = other
                Assert.Same(other, frm.CurrentServicePart)
                Assert.Same(other.ProviderCalculator.AdvaloremList(0), Member(Of DataGridView)(frm, "dgvAdvaloremRateB1").Rows(0).DataBoundItem)
                Assert.Same(other.ReceiverCalculator.AdvaloremList(0), Member(Of DataGridView)(frm, "dgvAdvaloremRateB2").Rows(0).DataBoundItem)
            Next
        End Using
    End Sub

End Class
