Imports System.Windows.Forms

Partial Public Class ReturnScreenTests

    ' A service added through A1's ADD to a return opened with a service: no "Service addition failed"
    ' box; it takes the return's period (SBC 0.5 in October-March 2015-2016) and shows in A9 and B1.
    <Fact>
    Public Sub AServiceAddedToAnOpenedReturnTakesItsPeriodAndShows()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Dim svc = AddService(frm, "Goods Transport")
            Assert.Equal({"Renting", svc.ServiceName}, r.ServicePart.Select(Function(s) s.ServiceName).ToArray)
            Assert.Equal(0.5, CDbl(svc.ProviderCalculator.AdvaloremList.Single.SBCessRate))
            Dim a9 = Member(Of DataGridView)(frm, "dgvService")
            Assert.Equal({"Renting", svc.ServiceName}, a9.Rows.Cast(Of DataGridViewRow).Take(a9.DisplayedRowCount(False)).Select(Function(x) CStr(x.Cells("colServiceName").FormattedValue)).ToArray)
            svc.A10_1 = clsServicePart.Yes
            Dim tabs = Find(Of TabControl)(frm, "TabControl1")
            tabs.SelectedTab = tabs.TabPages("TabPageB1")
            Dim grid = Member(Of DataGridView)(frm, "dgvAdvaloremRateB1")
            Dim sbc = grid.Columns.Cast(Of DataGridViewColumn).Single(Function(c) c.DataPropertyName = "SBCessRate")
            Assert.Same(svc.ProviderCalculator.AdvaloremList.Single, grid.Rows(0).DataBoundItem)
            Assert.Equal("0.5", grid.Rows(0).Cells(sbc.Index).FormattedValue)
        End Using
    End Sub

End Class
