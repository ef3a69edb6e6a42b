Imports System.Reflection

Partial Public Class PartsCtoHTests

    ' Validate and the auto-fill subs are Friend; the screen calls them from inside the program.
    Private Shared Function CallMember(ByVal Obj As Object, ByVal Name As String, ParamArray Args() As Object) As Object
        ' Looks up by name alone, so an overloaded name would raise AmbiguousMatchException.
        Return Obj.GetType().GetMethod(Name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Obj, Args)
    End Function

    Private Shared Function HasMessage(ByVal Messages As IEnumerable(Of clsValidateInfo), ByVal Text As String) As Boolean
        ' A case-sensitive substring test on each message.
        Return Messages.Any(Function(m) m.Message.Contains(Text))
    End Function

    <Fact>
    Public Sub PartDTotalsComeFromItsRows()
        Dim d As New clsPartD
        d.ReturnUnitPeriod = enReturnUnitPeriod.Monthly
        d.D1_First = 100 : d.D1_Second = 10 : d.D2_First = 50 : d.D7_Sixth = 5
        d.DA1_First = 5 : d.DA4_1_Second = 7
        d.DB3_First = 3 : d.DB7_Fourth = 2
        ' 100 + 10 across the first two months.
        Assert.Equal(110.0, d.D1_Total)
        ' D8 adds the rows month by month: 100 from D1 plus 50 from D2 gives 150; the sixth month
        ' holds only D7's 5; the total is 150 + 10 + 5 = 165.
        Assert.Equal(150.0, d.D8_First)
        Assert.Equal(5.0, d.D8_Sixth)
        Assert.Equal(165.0, d.D8_Total)
        ' DA6 sums the same way: 5 from DA1 in the first month and 7 from DA4_1 in the second give
        ' 12; DB8 does likewise with DB3's 3 and DB7's 2.
        Assert.Equal(7.0, d.DA6_Second)
        Assert.Equal(12.0, d.DA6_Total)
        Assert.Equal(2.0, d.DB8_Fourth)
        Assert.Equal(5.0, d.DB8_Total)
    End Sub

    <Fact>
    Public Sub PartDAutoFillPutsWhatTheOtherRowsLeaveOfThePayableIntoTheCashRows()
        Dim d As New clsPartD
        d.D2_First = 300 : d.DA4_1_First = 40 : d.DB2_Second = 10
        d.ServiceTaxPayableTotalRow = New clsReturnRow With {.FirstColumn = 1000}
        d.SBCessPayableTotalRow = New clsReturnRow With {.FirstColumn = 100}
        d.KrishiCessPayableTotalRow = New clsReturnRow With {.SecondColumn = 30}
        ' Each cash row becomes its payable less what the other rows of its part already hold.
        d.AutoFillD1Row = True : d.AutoFillDA1Row = True : d.AutoFillDB1Row = True
        ' A payable of 1000 less 300 in D2 leaves 700, so D8 totals exactly the payable; likewise
        ' DA1 gets 100 − 40 = 60, and DB1 gets 30 − 10 = 20 in the second column.
        Assert.Equal(700.0, d.D1_First)
        Assert.Equal(1000.0, d.D8_Total)
        Assert.Equal(60.0, d.DA1_First)
        Assert.Equal(100.0, d.DA6_First)
        Assert.Equal(20.0, d.DB1_Second)
        Assert.Equal(30.0, d.DB8_Total)
    End Sub

    <Fact>
    Public Sub CChallanWithABadTwentyDigitNumberFailsValidate()
        Dim c As New clsPartC With {.ReturnPeriod = enmST_Return_Period.April_September}
        c.C1_First = 1000
        ' The amount matches C1_First, so only the challan number decides whether Validate passes.
        Dim ch As New clsCChallans With {.ChallanNo = "12345679901200612345", .ChallanAmount = 1000}
        c.CChallanList.Add(ch)
        Assert.False(CBool(CallMember(c, "Validate")))
        Assert.True(HasMessage(c.ErrorMessages, "Incorrect challan number format"))
        ch.ChallanNo = "12345670101200612345"
        Assert.True(CBool(CallMember(c, "Validate")))
    End Sub

    <Fact>
    Public Sub HDocumentOutOfTheReturnPeriodFailsValidate()
        Dim h As New clsPartH With {.Return_Period = enmST_Return_Period.April_September, .ReturnUnitPeriod = enReturnUnitPeriod.Monthly}
        ' November lies outside April-September, so Validate fails, while HDocumentTotal still
        ' counts the 500.
        Dim doc As New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.November, 500) With {.ChallanNo = "DOC-1"}
        h.HDocumentList.Add(doc)
        Assert.False(CBool(CallMember(h, "Validate")))
        Assert.True(HasMessage(h.ErrorMessages, "Please select a month that fall within Return period (April-September)"))
        Assert.Equal(500.0, h.HDocumentTotal)
        ' Moved to June, the same document passes.
        doc.Period = enmHChallanPeriods.June
        Assert.True(CBool(CallMember(h, "Validate")))
        ' Entry 2, April, "55" and entry 24, May, "5" are different rows, though their codes run together alike.
        h.HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3, enmHChallanPeriods.April, 100) With {.ChallanNo = "55"})
        h.HDocumentList.Add(New clsHDocuments(enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty, enmHChallanPeriods.May, 100) With {.ChallanNo = "5"})
        Assert.True(CBool(CallMember(h, "Validate")))
    End Sub

    <Fact>
    Public Sub HalfYearlyPartHFillsQuarterChallansFromCashPaid()
        Dim h As New clsPartH With {.Return_Period = enmST_Return_Period.October_March, .ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly}
        ' This challan of 5 does not survive auto-fill; Single proves that exactly one challan
        ' remains.
        h.HChallanList.Add(New clsHChallans With {.ChallanAmount = 5})
        h.TotalCashPaymentsRow = New clsReturnRow With {.SecondColumn = 250.4, .ThirdColumn = 99}
        ' In a half-yearly October-March return, the second column goes to Jan-Mar and 250.4 comes
        ' out as 250; the third column's 99 yields no challan.
        CallMember(h, "AutoFillHChallans")
        Dim ch As clsHChallans = h.HChallanList.Single()
        Assert.Equal(enmHChallanPeriods.Jan_Mar, ch.Period)
        Assert.Equal(250.0, ch.ChallanAmount)
        Assert.Equal(250.0, h.HChallanTotal)
    End Sub
End Class
