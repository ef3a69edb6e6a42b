Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

Partial Public Class ReturnScreenTests

    ' Calculation info, a right click on "Genrate Xml": the current service's payables as typed into B1.
    <Fact>
    Public Sub CalculationInfoShowsTheCurrentServicesPayables()
        Dim r As clsReturn = Nothing
        ' OpenScreen fills r through its ByRef parameter; False gives a new return with no
        ' service.
        Using frm = OpenScreen(r, False)
            Dim svc = AddService(frm, "Goods Transport")
            ' A10.1 is answered Yes on the service before B1 is shown.
            svc.A10_1 = clsServicePart.Yes
            ShowPage(frm, "TabPageB1")
            For Each typed In {"ntbB1_1_0 120000", "ntbB1_1_1 80000"}
                ' Each entry is a box name and a value split on the space; focus then moves to
                ' another box, as a user leaving the box would.
                Dim box = Find(Of TextBox)(frm, typed.Split(" "c)(0))
                box.Focus()
                box.Text = typed.Split(" "c)(1)
                Find(Of TextBox)(frm, "ntbB1_2_0").Focus()
            Next
            ' A right click at (5, 5) raises the button's mouse-down and mouse-up handlers, which
            ' open the calculation info popup.
            Press(Member(Of Button)(frm, "btnGenrateXml"), MouseButtons.Right, 5, 5)
            Dim popup = Member(Of ToolStripDropDown)(frm, "CalculationInfoPopup1")
            Assert.True(popup.Visible)
            ' CalculationInfo1 is a non-public property of the popup, so it is read by reflection.
            Dim info = CType(popup.GetType().GetProperty("CalculationInfo1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(popup), Control)
            ' The search covers nested controls, and Single requires exactly one control of that
            ' name.
            Dim figure = Function(n As String) info.Controls.Find(n, True).Single().Text
            ' 14% of 200,000, and SBC 0.5% in October-March 2015-2016.
            Assert.Equal({"28,000", "1,000"}, {figure("ServiceTaxPayableTotal"), figure("SwachhCessPayableTotal")})
            popup.Close()
        End Using
    End Sub

    ' Tools > Settings with "D1 row" auto-fill and service tax auto-calc off, then New Return: D1 is typed by hand.
    <Fact>
    Public Sub ANewReturnFollowsTheSettingsAutoFillAndAutoCalc()
        ' The settings are cloned first so the Finally block can put them back whether or not the
        ' test passes.
        Dim original = clsGlobals.MySettings.Clone()
        ' A GUID in "N" format gives the folder a unique name, so runs don't share files.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "rs" & Guid.NewGuid.ToString("N"))).FullName
        Dim db = Path.Combine(folder, "SLDMMXIV.sdf")
        ' The database is copied from beside the test assembly so the return is created in the
        ' copy.
        File.Copy(Path.Combine(Path.GetDirectoryName(GetType(ReturnScreenTests).Assembly.Location), "SLDMMXIV.sdf"), db)
        Try
            Using dlg As New frmSettings(clsGlobals.MySettings)
                dlg.Show()
                For Each chk In {"chkD1", "chkAutoST"}
                    ' Each box takes focus before it is unticked, as a user's click would give it.
                    CType(dlg.Controls.Find(chk, True).Single(), CheckBox).Focus()
                    CType(dlg.Controls.Find(chk, True).Single(), CheckBox).Checked = False
                Next
                Find(Of Button)(dlg, "OK_Button").Focus()
                Find(Of Button)(dlg, "OK_Button").PerformClick()
            End Using
            Dim made As clsReturn
            Using dlg As New frmProjectDialog(New clsRegister("Data Source=" & db & ";Encrypt Database=True;Password=YOUR_DATABASE_PASSWORD;File Mode=Read Write;Persist Security Info=False;"))
                dlg.PageToShow = enmShowNewOpenPage.NewOnly
                dlg.Show()
                Dim client = Find(Of ComboBox)(dlg, "cmbClient"), period = Find(Of ComboBox)(dlg, "cmbReturnPeriod")
                ' FindStringExact returns −1 when no item matches, which leaves nothing selected.
                client.SelectedIndex = client.FindStringExact("SAMPLE ASSESSEE")
                period.SelectedIndex = period.FindStringExact(clsPartA.ReturnPeriodOctMar)
                Find(Of ComboBox)(dlg, "cmbFinancialYear").Text = "2015-2016"
                Find(Of TextBox)(dlg, "txtDirectory").Text = folder
                Find(Of Button)(dlg, "OK_Button").PerformClick()
                ' ReturnObject is read after OK, once the dialog has made the return.
                made = dlg.ReturnObject
            End Using
            Using frm = ShowScreen(made)
                ShowPage(frm, "TabPageDEF")
                Dim box = Find(Of TextBox)(frm, "ntbD1_0")
                box.Focus()
                box.Text = "5000"
                Find(Of TextBox)(frm, "ntbD1_1").Focus()
                ' With D1 auto-fill off, the 5000 typed into the box is what reaches D1's first
                ' column.
                Assert.Equal(5000.0, made.PartD.D1_First)
                ' Unticking chkAutoST leaves the new return with service tax auto-calculation off.
                Assert.False(made.AutoCalcSTPayable)
            End Using
        Finally
            ' The saved settings are restored and written back so later tests start from them.
            clsGlobals.MySettings.SetValues(original)
            clsGlobals.MySettings.Save()
            Directory.Delete(folder, True)
        End Try
    End Sub

    ' A service added to a 2015-2016 October-March return: its default ad valorem row, on B1's grid, has SBC 0.5%.
    <Fact>
    Public Sub AServiceAddedToOctoberMarch2015HasSwachhBharatInItsDefaultRow()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r, False)
            Dim svc = AddService(frm, "Goods Transport")
            ' A new service starts with exactly one ad valorem row, and that row's SBC rate is 0.5
            ' for this period.
            Assert.Equal(0.5, CDbl(svc.ProviderCalculator.AdvaloremList.Single.SBCessRate))
            Assert.Equal("0.5", ShownB1SBCRate(frm, svc))
        End Using
    End Sub

    ' The SBC rate B1's grid shows in the service's first ad valorem row (the service provided, B1 shown).
    Private Shared Function ShownB1SBCRate(ByVal frm As frmST3Return, ByVal svc As clsServicePart) As Object
        ' The service is marked as provided, and B1 is shown so that its grid is bound.
        svc.A10_1 = clsServicePart.Yes
        ShowPage(frm, "TabPageB1")
        Dim grid = Member(Of DataGridView)(frm, "dgvAdvaloremRateB1")
        ' The SBC column is found by its bound property, not by its position, and Single requires
        ' exactly one such column.
        Dim sbc = grid.Columns.Cast(Of DataGridViewColumn).Single(Function(c) c.DataPropertyName = "SBCessRate")
        ' This checks that row 0 is bound to the service's own first rate row, so the value read
        ' belongs to it.
        Assert.Same(svc.ProviderCalculator.AdvaloremList(0), grid.Rows(0).DataBoundItem)
        ' FormattedValue is the text the cell displays, so a rate of 0.5 reads back as "0.5".
        Return grid.Rows(0).Cells(sbc.Index).FormattedValue
    End Function

End Class
