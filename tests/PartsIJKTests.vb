Imports System.Reflection

Partial Public Class PartsIJKTests

    ''' <summary>
    ''' Looks up an instance method by name, public or not, calls it with no arguments and returns
    ''' its result, so the tests can reach Validate whatever its access.
    ''' </summary>
    Private Shared Function CallFriend(ByVal Obj As Object, ByVal Name As String) As Object
        Return Obj.GetType().GetMethod(Name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Obj, Nothing)
    End Function

    <Fact>
    Public Sub CenvatCreditTakenAndUtilisedGivesTheClosingBalance()
        Dim i31 As New clsPartI31
        i31.ReturnPeriod = enmST_Return_Period.April_September
        i31.ReturnUnitPeriod = enReturnUnitPeriod.Monthly
        i31.I3_1_First = 1000
        i31.I3_2_1_First = 400
        i31.I3_2_3_First = 100
        i31.I3_3_1_First = 300
        i31.I3_3_2_First = 50
        ' Credit taken is 400 + 100 = 500 and credit utilised is 300 + 50 = 350, so the closing
        ' balance is 1000 + 500 − 350 = 1150.
        Assert.Equal(500.0, i31.I3_2_7_First)
        Assert.Equal(350.0, i31.I3_3_9_First)
        Assert.Equal(1150.0, i31.I3_4_First)
        ' The next month opens with this month's closing balance.
        Assert.Equal(1150.0, i31.I3_1_Second)
        ' Nothing is taken or utilised in the second month, so it closes at the 1150 it opened
        ' with.
        Assert.Equal(1150.0, i31.I3_4_Second)
    End Sub

    <Fact>
    Public Sub PartJDistributionTotalsCarryIntoTheNextMonth()
        Dim j As New clsPartJ
        j.J11_First = 1000 : j.J12_First = 500 : j.J13_First = 300 : j.J14_First = 100
        j.J21_First = 20 : j.J22_First = 10 : j.J23_First = 5
        j.J41_First = 50 : j.J42_First = 20 : j.J43_First = 30
        ' The expected totals work out as 1000 + 500 − 300 − 100 = 1100, 20 + 10 − 5 = 25 and 50 +
        ' 20 − 30 = 40.
        Assert.Equal(1100.0, j.J15_First)
        Assert.Equal(1100.0, j.J11_Second)
        Assert.Equal(25.0, j.J25_First)
        Assert.Equal(40.0, j.J44_First)
        Assert.True(CBool(CallFriend(j, "Validate")))

        ' Distributing more than is held leaves a negative closing balance, which is an error.
        j.J33_Third = 10
        Assert.False(CBool(CallFriend(j, "Validate")))
        ' Single requires exactly one error, so the negative balance must be the only fault
        ' reported.
        Assert.Equal("Part J 3.5", j.ErrorMessages.Single().Source)
    End Sub

    <Fact>
    Public Sub PartKDeclarationsValidate()
        Dim k As New clsPartK
        k.AssesseeName = "ABC TRADERS"
        k.AssesseePlace = "CHENNAI"
        k.AssessmentDate = Today
        k.ReturnPeriod = enmST_Return_Period.April_September
        k.C_ClasueChecked = False
        ' A name, place, date and period are enough for Validate to pass here, even with the C
        ' clause unticked.
        Assert.True(CBool(CallFriend(k, "Validate")))
        ' The declarations that must always be made are ticked again.
        Assert.True(k.C_ClasueChecked)

        k.STRP_CFC_IdNo = "STRP123"
        ' An STRP/CFC id given without its name fails validation; Contains allows other messages
        ' beside this one.
        Assert.False(CBool(CallFriend(k, "Validate")))
        Assert.Contains(k.ErrorMessages, Function(m) m.Message = "Please fill Name of STRP/CFC.")
    End Sub

    <Fact>
    Public Sub RefusedConfirmationKeepsI131AndItsAmounts()
        Dim i12 As New clsPartI12
        i12.InitNew()
        i12.I1_1 = clsPartI12.Yes
        i12.I1_3 = clsPartI12.No
        ' I1.1 Yes with I1.3 No is what enables the I1.3.1 list.
        Assert.True(i12.I1_3_1ListEnabled)
        i12.I1_4 = 700
        ' The handler sets its ByRef flag to False, which refuses the change to Yes.
        Dim refuse As clsPartI12.ConfirmChange_I3_1_YesEventHandler = Sub(s As Object, ByRef ok As Boolean) ok = False
        AddHandler i12.ConfirmChange_I3_1_Yes, refuse
        i12.I1_3_1 = clsPartI12.Yes
        ' Once refused, I1.3.1 falls back to PleaseSelect and I1.4 keeps the 700 set before.
        Assert.Equal(clsPartI12.PleaseSelect, i12.I1_3_1)
        Assert.Equal(700.0, i12.I1_4)

        RemoveHandler i12.ConfirmChange_I3_1_Yes, refuse
        ' With the refusing handler removed, the Yes sticks and I1.4 is cleared to 0.
        i12.I1_3_1 = clsPartI12.Yes
        Assert.True(i12.I1_3_1_IsYes)
        Assert.Equal(0.0, i12.I1_4)
    End Sub
End Class
