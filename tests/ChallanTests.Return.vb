Imports System.Windows.Forms

' Through clsReturn.PrepareGARChallan (clsReturn.ChallansAndSerialization.vb).
Partial Public Class ChallanTests

    <Fact>
    Public Sub ChallanTabShowsTheReturnsFiguresInTheYearsLayout()
        Dim r As New clsReturn
        r.InitNew()
        r.PartA.FinancialYear = "2016-2017"
        r.PartA.ReturnPeriod = clsPartA.ReturnPeriodAprSep
        Dim sp As New clsServicePart
        r.ServicePart.Add(sp)
        sp.ServiceDataBaseRow = New clsServiceInfo With {.AcCodeSTPayable = "00440013", .AcCodeInterest = "00440016", .AcCodePenalty = "00440017", .AcCodeDeductions = "00440018"}
        r.PartG.G8_First = 150
        r.PartG.G9_First = 100
        r.PartG.G10_First = 500
        ' Worked: G8 of 150, G9 of 100 and G10 of 500 make a challan total of 750, which is
        ' checked below.
        Assert.True(r.PrepareGARChallan())
        Using frm As New frmGAR7Challan
            Assert.True(CBool(frm.ShowReport(r.ChallanGAR7.Single)))
            frm.Show()
            ' The report's first data source is reached through non-public properties:
            ' ReportViewer2, then LocalReport, then DataSources.
            Dim Source = DirectCast(DirectCast(M(M(M(frm, "ReportViewer2"), "LocalReport"), "DataSources"), IList)(0), Microsoft.Reporting.WinForms.ReportDataSource)
            Dim Shown = DirectCast(DirectCast(Source.Value, BindingSource).Current, clsChallanGAR7)
            Assert.Equal("DataSetGAR", Source.Name)
            Assert.Equal(750.0, Shown.AmountTotal)
            Assert.Equal(clsAmountToWords.GetNumberWords(750D), Shown.AmountWords)
            ' The deductions code comes from the service's AcCodeDeductions, and the amount beside
            ' it is G10_First, 500.
            Assert.Equal("00440018", DirectCast(M(frm, "txtDedCode"), TextBox).Text)
            Assert.Equal(500D, DirectCast(M(frm, "nudDedAmt"), NumericUpDown).Value)
            Dim Layout = DirectCast(M(frm, "TableLayoutPanel1"), TableLayoutPanel)
            ' For 2016-2017 the challan's layout has row 3 collapsed to zero height and row 4
            ' shown at 100.
            Assert.Equal(0.0F, Layout.RowStyles(3).Height)
            Assert.Equal(100.0F, Layout.RowStyles(4).Height)
        End Using
    End Sub
End Class
