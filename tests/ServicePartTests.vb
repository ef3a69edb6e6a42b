Imports System.Reflection

Public Class ServicePartTests

    ' Validate is Friend in the program; the tests reach it by reflection.
    Private Shared Function Validate(ByVal obj As Object) As Boolean
        ' Validate is found among public and non-public instance methods and called with no
        ' arguments, and its result is read as a Boolean. It works on any object that has such a
        ' method, so the same helper checks both service parts and their calculators.
        Return CBool(obj.GetType().GetMethod("Validate", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(obj, Nothing))
    End Function

    Private Shared Function NewService() As clsServicePart
        ' Each test starts from a service part whose provider and receiver calculators both have
        ' every auto-calculation flag on, so tax and cesses are derived from the values entered
        ' rather than typed in.
        Dim sp As New clsServicePart With {.FinancialYear = "2014-2015", .ServiceName = "Test service"}
        sp.InitNew()
        With sp.ProviderCalculator
            .AutoCalcSTPayable = True : .AutoCalcEduCessPayable = True : .AutoCalcSHECPayable = True
        End With
        With sp.ReceiverCalculator
            .AutoCalcSTPayable = True : .AutoCalcEduCessPayable = True : .AutoCalcSHECPayable = True
        End With
        Return sp
    End Function

    <Fact>
    Public Sub ProviderValueAbatementAndExemptionGiveTaxCessAndTotals()
        Dim sp = NewService()
        sp.A10_1 = clsServicePart.Yes
        sp.ProviderCalculator.B1_1_First = 100000
        ' Worked numbers: the abatement row applies 70 to 50000, giving 50000 × 70% = 35000 in
        ' GrossAbateB1First even before any fetch; the exemption row applies 100 to 10000, giving
        ' 10000.
        sp.AbatementGridBindingList.Add(New clsNotificationSerialNoRow("26/2012", "1", 70) With {.AbtAmountApplicableFirst = 50000})
        sp.ExcemptionGridBindingList.Add(New clsNotificationSerialNoRow("25/2012", "2", 100) With {.ExcAmountApplicableFirst = 10000})
        Assert.Equal(35000.0, sp.GrossAbateB1First)
        ' These two Fetch calls copy the grid totals into the provider calculator. From there
        ' B1_13 = 35000 + 10000 = 45000 and B1_14 = 100000 − 45000 = 55000, and tax and cesses
        ' follow from 55000.
        sp.FetchProviderAbatementsFromCalculator()
        sp.FetchProviderExcemptionsFromCalculator()

        With sp.ProviderCalculator
            Assert.Equal(35000.0, .B1_11_First)
            Assert.Equal(10000.0, .B1_9_First)
            Assert.Equal(45000.0, .B1_13_Total)
            Assert.Equal(55000.0, .B1_14_Total)
            Assert.Equal(6600.0, .B1_17_First)     ' 12% of 55000
            Assert.Equal(132.0, .B1_20_First)      ' 2% of the tax
            Assert.Equal(66.0, .B1_21_Total)       ' 1% of the tax
            Assert.True(Validate(sp.ProviderCalculator))
        End With
        ' UpdatePayablesValues carries the calculator's tax and cess figures up to the service
        ' part's payable totals.
        Assert.True(sp.UpdatePayablesValues())
        Assert.Equal(6600.0, sp.ServiceTaxPayableTotal)
        Assert.Equal(132.0, sp.EduCessPayableTotal)
        Assert.Equal(66.0, sp.SHECessPayableTotal)
    End Sub

    <Fact>
    Public Sub ReceiverReverseChargePercentSharesTheExemption()
        Dim sp = NewService()
        sp.A10_2 = clsServicePart.Yes
        sp.A10_4 = clsServicePart.Yes
        ' The row is given a percent of 0 and 10000 only in the B2 column, so whatever share it
        ' gets must come from A10_6.
        sp.ExcemptionGridBindingList.Add(New clsNotificationSerialNoRow("30/2012", "8", 0) With {.ExcAmountApplicableB2First = 10000})
        ' The percent comes with the comment the reverse charge list appends.
        sp.A10_6 = "50 [Manpower supply]"
        ' Setting A10_6 passes the 50 to both the exemption row's PercentReceiver and the receiver
        ' calculator. The row's 10000 therefore counts at half, giving 5000 in
        ' GrossExcemptionB2First.
        Assert.Equal(50D, sp.ExcemptionGridBindingList(0).PercentReceiver)
        Assert.Equal(50.0, sp.ReceiverCalculator.ProviderReverseChargePercentage)
        Assert.Equal(5000.0, sp.GrossExcemptionB2First)

        ' Worked numbers: B2_7 of 50000 shows as 50000 in B2_8, less the 5000 exemption gives
        ' 45000 in B2_14, and 12% of that gives 5400.
        sp.ReceiverCalculator.B2_7_First = 50000
        sp.FetchReceiverExcemptionsFromCalculator()
        With sp.ReceiverCalculator
            Assert.Equal(50000.0, .B2_8_First)
            Assert.Equal(45000.0, .B2_14_First)
            Assert.Equal(5400.0, .B2_17_First)
        End With
        sp.UpdatePayablesValues()
        Assert.Equal(5400.0, sp.ServiceTaxPayableTotal)

        ' Clearing A10.6 clears the percent.
        sp.A10_6 = Nothing
        ' Clearing A10_6 resets the calculator's percentage to zero rather than keeping the old
        ' 50.
        Assert.Equal(0.0, sp.ReceiverCalculator.ProviderReverseChargePercentage)
    End Sub

    <Fact>
    Public Sub AdvaloremRowWithBadRateFailsValidate()
        ' A rate of 140 fails Validate, and the error message quotes that rate.
        Dim adv As New clsAdvalorem(140, 2, 1, 1000)
        Assert.False(Validate(adv))
        Assert.Contains("Tax Rate 140 is not valid", adv.ErrorMessageString)
        ' In April-September 2015-2016 an SBC rate is refused in B1 and B2, and a KKC rate gives one error.
        Dim sp As New clsServicePart With {.FinancialYear = "2015-2016", .ServiceName = "Test service"}
        sp.ReturnPeriod = enmST_Return_Period.April_September
        sp.InitNew()
        ' Both calculators are held as Object, so AdvaloremList and ErrorMessages are reached by
        ' late binding. Each calculator must give exactly one Swachh Bharat error and one Krishi
        ' Kalyan error, not duplicates.
        For Each part As Object In {sp.ProviderCalculator, sp.ReceiverCalculator}
            part.AdvaloremList(0).SBCessRate = 0.5
            part.AdvaloremList(0).KrishiKalyanRate = 0.5
            Assert.False(Validate(part))
            Assert.Single(CType(part.ErrorMessages, IEnumerable(Of clsValidateInfo)), Function(m) m.Message.StartsWith("Swachh Bharat Cess may not"))
            Assert.Single(CType(part.ErrorMessages, IEnumerable(Of clsValidateInfo)), Function(m) m.Message.StartsWith("Krishi Kalyan Cess may not"))
        Next
    End Sub

    <Fact>
    Public Sub ServiceNeitherProvidedNorReceivedFailsValidate()
        Dim sp = NewService()
        ' With all four of A10_1 to A10_4 set to No, Validate fails with a message asking for Yes
        ' in A10.1.
        sp.A10_1 = clsServicePart.No : sp.A10_2 = clsServicePart.No
        sp.A10_3 = clsServicePart.No : sp.A10_4 = clsServicePart.No
        Assert.False(Validate(sp))
        Assert.Contains(sp.ErrorMessages, Function(m) m.Message.StartsWith("Select 'Yes' in A10.1"))
    End Sub

    <Fact>
    Public Sub PartialReverseChargeWithoutPercentFailsValidate()
        Dim sp = NewService()
        ' A10_1 and A10_3 are Yes and A10_4 is No, but A10.5 is left empty, so Validate must fail
        ' with an error whose Source is "A10.5".
        sp.A10_1 = clsServicePart.Yes : sp.A10_2 = clsServicePart.No
        sp.A10_3 = clsServicePart.Yes : sp.A10_4 = clsServicePart.No
        Assert.False(Validate(sp))
        Assert.Contains(sp.ErrorMessages, Function(m) m.Source = "A10.5")
    End Sub
End Class
