Partial Public Class PartsCtoHTests

    <Fact>
    Public Sub PartHAutoFillTakesTheChallansFromTaxPaidInCash()
        Dim r As New clsReturn
        r.InitNew()
        r.ReturnUnitPeriod = enReturnUnitPeriod.Monthly
        r.ReturnPeriod = enmST_Return_Period.April_September
        ' With auto-fill off, D1 and E1 keep the values set below instead of being recomputed.
        r.PartD.AutoFillD1Row = False : r.PartE.AutoFillE1Row = False
        r.PartD.D1_Second = 1000
        r.PartE.E1_Second = 20
        ' A monthly April-September return puts the second column in May: 1000 in D1 and 20 in E1
        ' become one challan of 1020.
        CallMember(r, "AutoFillHChallans")
        Dim ch As clsHChallans = r.PartH.HChallanList.Single()
        Assert.Equal(enmHChallanPeriods.May, ch.Period)
        Assert.Equal(1020.0, ch.ChallanAmount)
    End Sub
End Class
