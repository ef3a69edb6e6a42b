Imports System.Reflection
Imports System.Windows.Forms

Partial Public Class ReturnScreenTests

    ' Whether a user sees all of a control: it is shown, and neither a parent nor the screen cuts it.
    Private Shared Function SeenWhole(ByVal c As Control) As Boolean
        Dim r = c.RectangleToScreen(c.ClientRectangle)
        Dim seen = Drawing.Rectangle.Intersect(r, Screen.PrimaryScreen.Bounds)
        Dim p = c.Parent
        While p IsNot Nothing
            seen.Intersect(p.RectangleToScreen(p.ClientRectangle))
            p = p.Parent
        End While
        Return c.Visible AndAlso seen = r
    End Function

    ' A click on a control: on a link label, pressed and let go over its middle.
    Private Shared Sub ClickOn(ByVal c As Control)
        If TypeOf c Is LinkLabel Then
            Press(c, MouseButtons.Left, c.Width \ 2, c.Height \ 2)
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        End If
        Application.DoEvents()
    End Sub

    ' Mono's drop-down keeps the interest calculator at its designer's height: its links below it were cut off.
    <Fact>
    Public Sub TheInterestCalculatorsLinksCanBeSeenAndFillG8()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            ShowPage(frm, "TabPageG")
            ClickOn(Find(Of CheckBox)(frm, "chkInterest"))
            Dim calc = Member(Of InterestCalculatorControl)(frm, "InterestCalculatorControl1")
            Dim links = {"llblCalculate", "llblFillIn", "LinkLabel1"}.Select(Function(n) CType(calc.Controls.Find(n, True).Single(), LinkLabel)).ToArray
            Assert.All(links, Sub(l) Assert.True(SeenWhole(l), l.Text))
            Dim row = r.InterestFinder.InterestRows.First(Function(x) x.PeriodName = "December")
            row.TaxPayable = 36500
            row.PaidDate = row.DueDate.AddDays(9)
            ClickOn(links(0))
            ClickOn(links(1))
            ' 9 days at 18% a year on 36,500.
            Assert.Equal("162", Find(Of TextBox)(frm, "ntbG8_total").Text)
            ClickOn(links(2))
            Dim tip = CType(calc.GetType().GetField("tip", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(calc), Form)
            Assert.True(tip.Visible)
            tip.Close()
        End Using
    End Sub

    ' Mono's drop-down host left calculation info shifted, its caption and first lines above the drop-down.
    <Fact>
    Public Sub CalculationInfoShowsItsCaptionCloseAndEveryLine()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            Press(Find(Of Button)(frm, "btnGenrateXml"), MouseButtons.Right, 5, 5)
            Application.DoEvents()
            Dim popup = Member(Of Popup.CalculationInfoPopup)(frm, "CalculationInfoPopup1")
            Dim shown = AllControls(popup.Content).OfType(Of Label).ToList
            Assert.Contains(shown, Function(l) l.Text = "Calculation info")
            Assert.Contains(shown, Function(l) l.Text = "Renting")
            Assert.All(shown, Sub(l) Assert.True(SeenWhole(l), l.Text))
            ClickOn(shown.Single(Function(l) l.Text = "X"))
            Assert.False(popup.Visible)
        End Using
    End Sub

    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(k) {k}.Concat(AllControls(k)))
    End Function

    ' Mono raises no Closed when a drop-down is hidden: a calculator closed by its label left its box ticked.
    <Fact>
    Public Sub ACalculatorClosedByItsLabelUnticksItsBoxAndOneClickOpensItAgain()
        Dim r As clsReturn = Nothing
        Using frm = OpenScreen(r)
            ShowPage(frm, "TabPageG")
            For Each pair In {"chkInterest InterestCalculatorControl1", "chkPenalty PenaltyCalculatorControl1", "chkLateFee LateFeeControl1"}
                Dim box = Find(Of CheckBox)(frm, pair.Split(" "c)(0)), calc = Member(Of Control)(frm, pair.Split(" "c)(1))
                ClickOn(box)
                Assert.True(calc.Visible, pair)
                ClickOn(calc.Controls.Find("lblClose", True).Single())
                Assert.False(calc.Visible, pair)
                Assert.False(box.Checked, pair)
                ClickOn(box)
                Assert.True(calc.Visible, pair)
                ClickOn(box)
            Next
        End Using
    End Sub

End Class
