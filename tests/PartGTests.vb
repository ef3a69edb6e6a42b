Imports System.Reflection
Imports System.Windows.Forms

Public Class PartGTests

    ' What the return does on PartGObjectNeeded: hand its Part G to the calculator.
    Private Shared Sub HandOver(ByVal calculator As Object, ByVal partG As clsPartG)
        ' The non-public setter is reached by reflection; the sender is the calculator, so every
        ' calculator writes into the one clsPartG passed here.
        calculator.GetType().GetMethod("setclsPartG", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(calculator, New Object() {partG})
    End Sub

    Private Shared Function Row(Of T)(ByVal rows As IEnumerable(Of T), ByVal name As String) As T
        ' Finds the row by PeriodName through late binding, so one helper serves interest and
        ' penalty rows alike; a name with no row makes First throw.
        Return rows.First(Function(r) CStr(CallByName(r, "PeriodName", CallType.Get)) = name)
    End Function

    <Fact>
    Public Sub InterestOverAHalfYearTakesTheHigherRateAfterSixMonths()
        ' Half-year April-September of 2015; only Apr-Jun carries tax, so only that row earns
        ' interest.
        Dim f As New clsInterestFinder With {.FinancialYear = 2015, .ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly, .Return_Period = enmST_Return_Period.April_September}
        Dim r = Row(f.InterestRows, "Apr-Jun")
        r.TaxPayable = 100000
        r.PaidDate = New Date(2016, 4, 6)
        f.CalculateAllRowTotal()
        ' 6 Jul 2015 to 6 Jan 2016: 184 days at 18%, then 91 days at 24%.
        Assert.Equal(100000 * (0.18 * 184 + 0.24 * 91) / 365, r.Interest, 2)
        ' With one taxed row, the grand total equals its interest: 100000 × 54.96 / 365 ≈
        ' 15057.53, compared to two decimals.
        Assert.Equal(r.Interest, f.InterstGrandTotal, 2)
    End Sub

    <Fact>
    Public Sub PenaltyReachingItsLimitRaisesTheLimitEvent()
        Dim f As New clsPenaltyFinder With {.FinancialYear = 2012, .ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly, .Return_Period = enmST_Return_Period.April_September}
        Dim r = Row(f.PenaltyRows, "Apr-Jun")
        r.TaxPayable = 10000
        ' Paid 200 days after the row's own due date.
        r.PaidDate = r.DueDate.AddDays(200)
        Dim senders As New List(Of Object)
        AddHandler f.PenaltyPercentLimitExceeded, Sub(s, e) senders.Add(s)
        f.CalculateAllRowTotal()
        ' Rs 100 a day for 200 days is cut to 50% of the tax.
        Assert.Equal(5000.0, r.Penalty)
        ' The event's sender is the row that reached the limit, not the finder.
        Assert.Contains(r, senders)
        Assert.NotEqual("", r.PenaltyLimitExceedMessage)
        ' There is one taxed row, so the grand total is that row's capped 5000.
        Assert.Equal(5000.0, f.PenaltyGrandTotal)
    End Sub

    <Fact>
    Public Sub LateFeeForAReturnFiledPastItsDueDate()
        Dim c As New clsLateFeeCalculator(enmST_Return_Period.April_September, 2012, 15, 500, 15, 1000, 100, 1000, 20000, New Date(2012, 12, 1, 10, 0, 0))
        ' Only the date is compared, so the time of day is ignored.
        Assert.Equal(New Date(2012, 10, 25), c.DueDate.Date)
        ' Returns True when the fee has been worked out.
        Assert.True(c.CalculateLateFee())
        ' 7 whole days past the 30 days after 25 Oct: 1000 + 7 x 100.
        Assert.Equal(1700D, c.LateFee)
    End Sub

    <Fact>
    Public Sub EachFillWritesItsPartGCells()
        Dim g As New clsPartG

        Dim interest As New clsInterestFinder With {.FinancialYear = 2012, .ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly, .Return_Period = enmST_Return_Period.April_September}
        Dim ir = Row(interest.InterestRows, "Jul-Sep")
        ir.TaxPayable = 36500
        ir.PaidDate = ir.DueDate.AddDays(9)
        interest.CalculateAllRowTotal()
        ' Handlers are attached after the totals are worked out; each Fill raises
        ' PartGObjectNeeded, and HandOver supplies g.
        AddHandler interest.PartGObjectNeeded, Sub(s, e) HandOver(s, g)
        Assert.True(interest.FillInterestToclsPartG())

        Dim penalty As New clsPenaltyFinder With {.FinancialYear = 2012, .ReturnUnitPeriod = enReturnUnitPeriod.Monthly, .Return_Period = enmST_Return_Period.October_March}
        Row(penalty.PenaltyRows, "April").TaxPayable = 10000
        ' Paid late, but the April row lies outside October-March and must not reach Part G.
        Row(penalty.PenaltyRows, "April").PaidDate = New Date(2013, 1, 1)
        Dim pr = Row(penalty.PenaltyRows, "December")
        pr.TaxPayable = 10000
        pr.PaidDate = pr.DueDate.AddDays(10)
        penalty.CalculateAllRowTotal()
        AddHandler penalty.PartGObjectNeeded, Sub(s, e) HandOver(s, g)
        Assert.True(penalty.FillPenaltiesToclsPartG())

        Dim lateFee As New clsLateFeeCalculator(enmST_Return_Period.April_September, 2012, 15, 500, 15, 1000, 100, 1000, 20000, New Date(2012, 12, 1, 10, 0, 0))
        ' Set before CalculateLateFee so that the fee lands in a half-yearly column.
        lateFee.ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly
        lateFee.CalculateLateFee()
        AddHandler lateFee.PartGObjectNeeded, Sub(s, e) HandOver(s, g)
        Assert.True(lateFee.FillLateFeeToclsPartG())

        Assert.Equal(162.0, g.G8_Second)   ' 36500 x 18% x 9 / 365, second quarter
        Assert.Equal(1000.0, g.G9_Third)   ' December: Rs 100 x 10 days, third month of Oct-Mar
        Assert.Equal(0.0, g.G9_First)      ' April lies outside the return's half-year
        Assert.Equal(1700.0, g.G10_Second)
        ' 162 + 1000 + 1700 = 2862: the three fills together.
        Assert.Equal(2862.0, g.G12_Total)
    End Sub
    <Fact>
    Public Sub CalendarColumnEditsTheRowDateThroughItsPicker()
        Dim f As New clsPenaltyFinder With {.ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly}
        Using frm As New Form
            ' No columns are generated, so the CalendarColumn bound to PaidDate is the grid's only
            ' column.
            Dim grid As New DataGridView With {.AutoGenerateColumns = False}
            frm.Controls.Add(grid)
            grid.Columns.Add(New CalendarColumn With {.DataPropertyName = "PaidDate"})
            grid.DataSource = f.PenaltyRows
            ' Shown so that the grid has a window to host its editing control.
            frm.Show()
            grid.CurrentCell = grid.Rows(0).Cells(0)
            Assert.True(grid.BeginEdit(True))
            CType(grid.EditingControl, CalendarEditingControl).Value = New Date(2013, 1, 2)
            ' EndEdit writes the picker's value through the binding into the first penalty row,
            ' which is checked after the form is gone.
            Assert.True(grid.EndEdit())
        End Using
        Assert.Equal(New Date(2013, 1, 2), f.PenaltyRows(0).PaidDate.Date)
    End Sub
End Class
