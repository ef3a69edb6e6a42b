Imports System.Windows.Forms

Partial Public Class ReturnScreenTests

    ' Mono binds and adds a list's rows without RowsAdded: A9 still shows every service, of a return
    ' opened with its services and of a new return as services are added.
    <Fact>
    Public Sub A9ShowsEveryServiceOpenedOrAdded()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Assert.Equal({"Renting"}, ShownServices(frm))
        End Using
        Using frm = OpenScreen(r, False)
            Dim gta = AddService(frm, "Goods Transport"), tour = AddService(frm, "Tour Operator")
            Assert.Equal({gta.ServiceName, tour.ServiceName}, ShownServices(frm))
        End Using
    End Sub

    ' The service names in the rows A9 shows whole.
    Private Shared Function ShownServices(ByVal frm As frmST3Return) As String()
        Dim g = Member(Of DataGridView)(frm, "dgvService")
        Return g.Rows.Cast(Of DataGridViewRow).Take(g.DisplayedRowCount(False)).Select(Function(x) CStr(x.Cells("colServiceName").FormattedValue)).ToArray
    End Function

    ' After Action > Populate Part H no drop-down Mono began editing when the screen was shown lies
    ' over a row: each grid's second row shows the return's second challan and document.
    <Fact>
    Public Sub PopulatePartHShowsEveryRow()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            r.PartD.D4_First = 300 : r.PartD.D4_Second = 400
            r.PartG.G1_First = 1000 : r.PartG.G1_Second = 2000
            Assert.Equal({"MessageBoxForm"}, Click(frm, "PopulatePartHToolStripMenuItem", AddressOf Accept))
            ShowPage(frm, "TabPageH")
            Application.DoEvents()
            For Each shown In {Tuple.Create("dgvHChallan", CObj(r.PartH.HChallanList(1))), Tuple.Create("dgvHDocument", CObj(r.PartH.HDocumentList(1)))}
                Dim g = Member(Of DataGridView)(frm, shown.Item1)
                Assert.Same(shown.Item2, g.Rows(1).DataBoundItem)
                Dim cell = g.GetCellDisplayRectangle(0, 1, False)
                Assert.DoesNotContain(g.Controls.Cast(Of Control), Function(c) c.Visible AndAlso c.Bounds.IntersectsWith(cell))
            Next
        End Using
    End Sub

End Class
