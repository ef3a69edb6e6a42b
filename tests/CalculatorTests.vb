Imports System.ComponentModel
Imports System.Reflection
Imports System.Windows.Forms

' These tests show windows; Mono's Windows Forms is safest with no other test showing windows at the same time.
<CollectionDefinition("Calculators", DisableParallelization:=True)>
Public Class CalculatorsCollection
End Class

''' <summary>
''' Each fact builds its model objects in memory, drives a screen by calling its private click
''' handlers, and then checks the figures the screen wrote back.
''' </summary>
<Collection("Calculators")>
Public Class CalculatorTests

    ''' <summary>
    ''' Instance members, public or not, because the handlers and fields reached here are private.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ' A click on a link or label: the screen's handler, reached by reflection (the handlers are private).
    Private Shared Sub Click(ByVal screen As Object, ByVal handler As String)
        ' Sender and event arguments are both passed as Nothing, so a handler reached this way
        ' must not use either of them.
        screen.GetType().GetMethod(handler, Flags).Invoke(screen, New Object() {Nothing, Nothing})
    End Sub

    ' What the return does on PartGObjectNeeded: hand its Part G to the calculator.
    Private Shared Sub HandPartGOnRequest(ByVal calculator As Object, ByVal partG As clsPartG)
        Dim ev = calculator.GetType().GetEvent("PartGObjectNeeded")
        ' The lambda captures partG and hands it over through the private setclsPartG each time
        ' the event is raised, not just once.
        Dim handler As EventHandler = Sub(s, e) calculator.GetType().GetMethod("setclsPartG", Flags).Invoke(calculator, New Object() {partG})
        ' AddEventHandler needs a delegate of the event's own type, so the EventHandler lambda is
        ' rebuilt from its target and method as that type.
        ev.AddEventHandler(calculator, [Delegate].CreateDelegate(ev.EventHandlerType, handler.Target, handler.Method))
    End Sub

    ' The control as the return screen hosts it: on a shown window, bound to the return's finder.
    Private Shared Function Host(ByVal ctl As Control) As Form
        ' The form is shown so the control gets a handle and its bindings become live; disposing
        ' the form at the caller's Using also disposes the control it contains.
        Dim f As New Form With {.ShowInTaskbar = False}
        f.Controls.Add(ctl)
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub AbatementCalculatorFillWritesTheProviderAbatement()
        Dim sp As New clsServicePart With {.FinancialYear = "2014-2015", .ServiceName = "Test service"}
        sp.InitNew()
        sp.A10_1 = clsServicePart.Yes
        sp.ProviderCalculator.B1_1_First = 100000
        sp.AbatementGridBindingList.Add(New clsNotificationSerialNoRow("26/2012", "1", 70) With {.AbtAmountApplicableFirst = 50000})
        Using calc As New frmAbtCalculator
            ' The binding list holds only sp, so the calculator's current service is sp, and the
            ' assertion below checks that before the fill.
            calc.addServiceBindings(New BindingList(Of clsServicePart) From {sp}, New clsColumnHeadings)
            calc.Show()
            Assert.Same(sp, calc.ServiceBindSrc.Current)
            Click(calc, "LinkLabelFillB1_LinkClicked")
            ' Hidden before the Using disposes the form; the value is read only after that, since
            ' the fill has already written it to sp.
            calc.Hide()
        End Using
        ' 70% of 50,000 is abated in B1.11.
        Assert.Equal(35000.0, sp.ProviderCalculator.B1_11_First)
    End Sub

    <Fact>
    Public Sub InterestControlCalculatesFillsG8AndExplainsIt()
        Dim g As New clsPartG
        Dim finder As New clsInterestFinder With {.FinancialYear = 2012, .ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly, .Return_Period = enmST_Return_Period.April_September}
        HandPartGOnRequest(finder, g)
        Dim ctl As New InterestCalculatorControl
        Using Host(ctl)
            Assert.True(ctl.BindIt(finder))
            ' The tip asserted below gives this row's due date as 06-Oct-2012, so adding 9 days
            ' makes the payment date 15-Oct-2012.
            Dim row = finder.InterestRows.First(Function(r) r.PeriodName = "Jul-Sep")
            row.TaxPayable = 36500
            row.PaidDate = row.DueDate.AddDays(9)
            ' Worked: 36,500 × 18% = 6,570 a year, divided by 365 is 18 a day, and 9 days give
            ' 162.
            Click(ctl, "llblCalculate_LinkClicked")
            Click(ctl, "llblFillIn_LinkClicked")
            ' 9 days at 18% a year on 36,500.
            Assert.Equal(162.0, g.G8_Second)
            Click(ctl, "LinkLabel1_LinkClicked")
            ' The explanation window is a private field of the control, opened by the LinkLabel1
            ' click, and is read for its HTML.
            Dim tip = CType(ctl.GetType().GetField("tip", Flags).GetValue(ctl), frmInfo)
            Assert.Contains("<td>Jul-Sep</td>", tip.Html)
            Assert.Contains("Tax 36,500 due 06-Oct-2012, paid 15-Oct-2012: 9 day(s) late.", tip.Html)
            Assert.Contains("<h3>Grand Total : 162</h3>", tip.Html)
            ' The tip is a separate form that disposing the host does not close, so the test
            ' closes it here.
            tip.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PenaltyControlCalculatesAndFillsG9()
        Dim g As New clsPartG
        Dim finder As New clsPenaltyFinder With {.FinancialYear = 2012, .ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly, .Return_Period = enmST_Return_Period.April_September}
        HandPartGOnRequest(finder, g)
        Dim ctl As New PenaltyCalculatorControl
        Using Host(ctl)
            Assert.True(ctl.BindIt(finder))
            Dim row = finder.PenaltyRows.First(Function(r) r.PeriodName = "Apr-Jun")
            row.TaxPayable = 50000
            row.PaidDate = row.DueDate.AddDays(10)
            ' Worked: 100 a day for 10 days is 1,000, and 1% of 50,000 for the month begun is 500;
            ' the larger amount, 1,000, goes to G9.
            Click(ctl, "llblCalculate_LinkClicked")
            Click(ctl, "llblFillIn_LinkClicked")
        End Using
        ' Rs 100 a day for 10 days is more than 1% of the tax for the month begun.
        Assert.Equal(1000.0, g.G9_First)
    End Sub

    <Fact>
    Public Sub LateFeeControlCalculatesAndFillsG10()
        Dim g As New clsPartG
        Dim calc As New clsLateFeeCalculator(enmST_Return_Period.April_September, 2012, 15, 500, 15, 1000, 100, 1000, 20000, New Date(2012, 11, 1))
        calc.ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly
        HandPartGOnRequest(calc, g)
        Dim ctl As New LateFeeControl
        Using Host(ctl)
            ' BindIt returns True when the calculator binds; the test stops at this point if it
            ' does not.
            Assert.True(ctl.BindIt(calc))
            Click(ctl, "llblCalculate_LinkClicked")
            ' The filing date passed to the constructor, 1 November 2012, is 7 days after 25
            ' October, which is within the 15 days named below.
            Click(ctl, "llblFillIn_LinkClicked")
        End Using
        ' Filed within 15 days after 25 October: the first-stage fee.
        Assert.Equal(500.0, g.G10_Second)
    End Sub

    <Fact>
    Public Sub CalculationInfoPopupShowsTheCurrentServiceAndPartG()
        Dim sp As New clsServicePart With {.ServiceName = "Test service"}
        Dim g As New clsPartG With {.G8_First = 1234}
        Using popup As New Popup.CalculationInfoPopup
            popup.ServicePartBindSource = New BindingSource With {.DataSource = New BindingList(Of clsServicePart) From {sp}}
            popup.PartGBindSource = New BindingSource With {.DataSource = g}
            ' Show builds the popup's content from the two binding sources set above, so both must
            ' be set before it is called.
            popup.Show(System.Drawing.Point.Empty)
            Dim info = popup.Content
            ' The search covers all child controls, and Single fails the test unless exactly one
            ' control has that name.
            Assert.Equal("Test service", info.Controls.Find("ServiceName", True).Single().Text)
            ' G8_First of 1234 has to show with a group separator as 1,234, so the popup formats
            ' the figure and does not print the raw number.
            Assert.Equal("1,234", info.Controls.Find("G8_Total", True).Single().Text)
            popup.Close()
        End Using
    End Sub
End Class
