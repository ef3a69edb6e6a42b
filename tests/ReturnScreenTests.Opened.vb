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
            Assert.Equal({"Renting", svc.ServiceName}, ShownServices(frm))
            Assert.Equal("0.5", ShownB1SBCRate(frm, svc))
        End Using
    End Sub

End Class
