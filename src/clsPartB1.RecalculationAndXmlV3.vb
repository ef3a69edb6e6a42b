Imports System.ComponentModel

Partial Public Class clsPartB1
    Implements INotifyPropertyChanged

    ''' <summary>Name of the service this part belongs to; used in the validation messages.</summary>
    Public Property ServiceName() As String
        Get
            Return _ServiceName
        End Get
        Set(ByVal value As String)
            ' The value is compared before it is stored, so assigning the same name raises no
            ' PropertyChanged. A real change only notifies and does not start ReCalculate, because
            ' ReCalculate never reads the name; getHtmlExplanation uses it for its heading.
            If _ServiceName <> value Then
                _ServiceName = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ServiceName"))
            End If
        End Set
    End Property

    ''' <summary>True when the assessee provides this service (A10.1 Yes).</summary>
    Public Property IsProvider() As Boolean
        Get
            Return m_IsProvider
        End Get
        Set(ByVal value As Boolean)
            ' Only a real change notifies and recalculates, so setting the current value again
            ' does nothing. While a ReCalculate pass is running, IsBusyInCalculating is True and
            ' the nested call is skipped; ReCalculate would exit at once in that state anyway.
            If m_IsProvider <> value Then
                m_IsProvider = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("IsProvider"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>True when the service falls under partial reverse charge (A10.3/A10.4 Yes); otherwise the partial reverse charge row is kept at zero.</summary>
    Public Property IsProviderPartialReverseCharge() As Boolean
        Get
            Return m_IsProviderPartialReverseCharge
        End Get
        Set(ByVal value As Boolean)
            ' A change recalculates because ReCalculate zeroes every B1_6 column and B1_6_Total
            ' while this flag is False. Switching the flag back to True does not bring back row 6
            ' figures zeroed by an earlier pass; they stay zero until set again.
            If m_IsProviderPartialReverseCharge <> value Then
                m_IsProviderPartialReverseCharge = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("IsProviderPartialReverseCharge"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>Reverse charge percent of this side (A10.5 for the provider, A10.6 for the receiver).</summary>
    Public Property ProviderReverseChargePercentage() As Double
        Get
            Return m_ProviderReverseChargePercentage
        End Get
        Set(ByVal value As Double)
            ' A change only raises PropertyChanged and does not start ReCalculate, which never
            ' reads this percent.
            If m_ProviderReverseChargePercentage <> value Then
                m_ProviderReverseChargePercentage = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ProviderReverseChargePercentage"))
            End If
        End Set
    End Property

    ''' <summary>Abatement percent of the service.</summary>
    Public Property AbatementPercentage() As Double
        Get
            Return m_AbatementPercentage
        End Get
        Set(ByVal value As Double)
            ' A change only notifies; ReCalculate does not read this value, so the B1 rows are not
            ' recomputed when it changes.
            If m_AbatementPercentage <> value Then
                m_AbatementPercentage = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AbatementPercentage"))
            End If
        End Set
    End Property

    ''' <summary>Callers set whether the assessee is not a large taxpayer; the class keeps the opposite, m_IsLargeTaxPayer.
    ''' A taxpayer who is not large has no R&amp;D cess row (B1.18).</summary>
    Public Property NotLargeTaxPayer() As Boolean
        Get
            ' The stored field holds the opposite, so m_IsLargeTaxPayer True reads as False here.
            Return Not m_IsLargeTaxPayer
        End Get
        Set(ByVal value As Boolean)
            ' The comparison is made against the inverted value: setting True stores False, and
            ' setting True again is a no-op. The event uses the name NotLargeTaxPayer, the name
            ' bindings see. A real change recalculates, so once this becomes True, B1_18 is forced
            ' to zero in every period that ReCalculate computes.
            If m_IsLargeTaxPayer <> (Not value) Then
                m_IsLargeTaxPayer = Not value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("NotLargeTaxPayer"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>Whether the reverse charge figures are calculated automatically.</summary>
    Public Property AutoCalcReverseCharge() As Boolean
        Get
            Return m_AutoCalcReverseCharge
        End Get
        Set(ByVal value As Boolean)
            ' A change only notifies; nothing shown here recalculates or reads this flag.
            If m_AutoCalcReverseCharge <> value Then
                m_AutoCalcReverseCharge = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcReverseCharge"))
            End If
        End Set
    End Property

    ''' <summary>Whether the abatement figures are calculated automatically.</summary>
    Public Property AutoCalcAbatement() As Boolean
        Get
            Return m_AutoCalcAbatement
        End Get
        Set(ByVal value As Boolean)
            ' A change only notifies; ReCalculate does not read this flag.
            If m_AutoCalcAbatement <> value Then
                m_AutoCalcAbatement = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcAbatement"))
            End If
        End Set
    End Property

    ''' <summary>When True ReCalculate fills the tax payable row from the rate lists.</summary>
    Public Property AutoCalcSTPayable() As Boolean
        Get
            Return m_AutoCalcSTPayable
        End Get
        Set(ByVal value As Boolean)
            ' When True, each ReCalculate overwrites B1_17 of every computed period with the
            ' rounded sum of the ad valorem and specific tax. When False, B1_17 keeps its last
            ' value, but B1_19 and the totals are still derived from it on each pass.
            If m_AutoCalcSTPayable <> value Then
                m_AutoCalcSTPayable = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcSTPayable"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>When True ReCalculate fills the education cess row.</summary>
    Public Property AutoCalcEduCessPayable() As Boolean
        Get
            Return m_AutoCalcEduCessPayable
        End Get
        Set(ByVal value As Boolean)
            ' When True, ReCalculate overwrites B1_20 with the rounded cess sums less the
            ' R&D-based reduction, then clamps values below 1 to zero. When False, B1_20 keeps
            ' whatever was entered.
            If m_AutoCalcEduCessPayable <> value Then
                m_AutoCalcEduCessPayable = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcEduCessPayable"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>When True ReCalculate fills the SHE cess row.</summary>
    Public Property AutoCalcSHECPayable() As Boolean
        Get
            Return m_AutoCalcSHECPayable
        End Get
        Set(ByVal value As Boolean)
            ' When True, ReCalculate overwrites B1_21 the same way as B1_20, but with the smaller
            ' reduction taken from B1_18. When False, the entered value stays and only the totals
            ' are refreshed.
            If m_AutoCalcSHECPayable <> value Then
                m_AutoCalcSHECPayable = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcSHECPayable"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>When True ReCalculate fills the Swachh Bharat cess rows.</summary>
    Public Property AutoCalcSBCessPayable() As Boolean
        Get
            Return m_AutoCalcSBCessPayable
        End Get
        Set(ByVal value As Boolean)
            ' This controls two rows, B1_SBCess from the ad valorem sums and B1_23 from the
            ' specific sums. B1_24 is their sum and is recomputed whether the flag is on or off.
            If m_AutoCalcSBCessPayable <> value Then
                m_AutoCalcSBCessPayable = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcSBCessPayable"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>When True ReCalculate fills the Krishi Kalyan cess rows.</summary>
    Public Property AutoCalcKrishiKalyanPayable() As Boolean
        Get
            Return m_AutoCalcKrishiKalyanPayable
        End Get
        Set(ByVal value As Boolean)
            ' This controls B1_25 from the ad valorem sums and B1_26 from the specific sums. B1_27
            ' adds the two on every pass, even when this flag is off.
            If m_AutoCalcKrishiKalyanPayable <> value Then
                m_AutoCalcKrishiKalyanPayable = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoCalcKrishiKalyanPayable"))
                If Not IsBusyInCalculating Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>Whether the reverse charge calculation uses the ad valorem percent.</summary>
    Public Property UseAdvaloremPercentInReverseChargeCalculation() As Boolean
        Get
            Return m_UseAdvaloremPercentInReverseChargeCalculation
        End Get
        Set(ByVal value As Boolean)
            ' A change only raises PropertyChanged and triggers no recalculation.
            If m_UseAdvaloremPercentInReverseChargeCalculation <> value Then
                m_UseAdvaloremPercentInReverseChargeCalculation = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("UseAdvaloremPercentInReverseChargeCalculation"))
            End If
        End Set
    End Property

    ''' <summary>Rows of the ad valorem rate grid (B1.15).</summary>
    Public Property AdvaloremList() As System.ComponentModel.BindingList(Of clsAdvalorem)
        Get
            Return m_AdvaloremList
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsAdvalorem))
            ' Replacing the list does not re-sum anything, so AdvaloremValueHolder keeps the
            ' previous list's figures until AdvaloremReCalculate runs. Because the ListChanged
            ' handler is bound with Handles, VB moves it to the new instance on assignment. The
            ' next change in the new list therefore re-sums; a Nothing list is summed as empty.
            m_AdvaloremList = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AdvaloremList"))
        End Set
    End Property

    ''' <summary>Rows of the specific rate grid (B1.16).</summary>
    Public Property SpecificList() As System.ComponentModel.BindingList(Of clsSpecific)
        Get
            Return m_SpecificList
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsSpecific))
            ' As with AdvaloremList, assigning a new list only notifies. SpecificValueHolder keeps
            ' its old sums until the new list raises ListChanged or AdvaloremReCalculate is
            ' called.
            m_SpecificList = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("SpecificList"))
        End Set
    End Property

    ''' <summary>Per-period sums of the ad valorem rows: values, tax and cess amounts (see AdvaloremReCalculate).</summary>
    Public ReadOnly Property AdvaloremValueHolder() As clsAdvaloremValueHolder
        Get
            ' The holder is created on first read, so ReCalculate and the exporters never get
            ' Nothing. AdvaloremReCalculate writes into this same instance on each pass instead of
            ' replacing it.
            If m_AdvaloremCalculator Is Nothing Then m_AdvaloremCalculator = New clsAdvaloremValueHolder
            Return m_AdvaloremCalculator
        End Get
    End Property

    ''' <summary>Per-period sums of the specific rate rows.</summary>
    Public ReadOnly Property SpecificValueHolder() As clsSpecificRateValueHolder
        Get
            ' The holder is created lazily like the ad valorem one, and its fields are overwritten
            ' in place by AdvaloremReCalculate.
            If m_SpecificRateValueHolder Is Nothing Then m_SpecificRateValueHolder = New clsSpecificRateValueHolder
            Return m_SpecificRateValueHolder
        End Get
    End Property

    Private Sub m_AdvaloremList_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_AdvaloremList.ListChanged
        ' Any ListChanged on the ad valorem rows re-sums both holders and then recalculates the B1
        ' rows. This covers rows added or removed, a reset, and item edits the list reports.
        AdvaloremReCalculate()
    End Sub

    Private Sub m_SpecificList_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_SpecificList.ListChanged
        ' Both lists are summed in one pass, so a change in the specific rows also refreshes the
        ' ad valorem holder before ReCalculate runs.
        AdvaloremReCalculate()
    End Sub

    ''' <summary>
    ''' Sums the rate rows per period into AdvaloremValueHolder and SpecificValueHolder (value, tax, cesses),
    ''' then recalculates the part. While ReCalculate runs the request is kept pending and done at its end.
    ''' </summary>
    Friend Sub AdvaloremReCalculate()
        ' A call that arrives while a sum is already in progress is dropped rather than queued.
        ' Such a call can come from a ListChanged raised during the pass.
        If IsBusyAdvaloremCalculation Then Exit Sub
        ' The holders must not change underneath a running ReCalculate. The request is parked in
        ' IsPendingAdvaloremCalculation, and ReCalculate's Finally block replays it once its pass
        ' has ended.
        If IsBusyInCalculating Then
            IsPendingAdvaloremCalculation = True
            Exit Sub
        End If
        ' The flag is set before the Try, so the Finally block clears it even when summing throws.
        IsBusyAdvaloremCalculation = True
        Try
            ' Each array has six slots, indexes 0 to 5 for First to Sixth, and all start at zero.
            ' With a Nothing or empty list every sum stays zero, and the holder is overwritten
            ' with zeros rather than left with old figures. Example: rows with ColumnFirst 1000
            ' and 500 and TaxPayableFirst 150 and 75 give Amt(0) 1500 and Tax(0) 225.
            Dim Amt(5), Tax(5), Edu(5), SHE(5), SBC(5), KKC(5) As Double
            If AdvaloremList IsNot Nothing Then
                For Each adv As clsAdvalorem In AdvaloremList
                    ' All six columns are summed whatever the return period. The half-yearly
                    ' branch of ReCalculate then reads only the First and Second sums.
                    Amt(0) += adv.ColumnFirst : Tax(0) += adv.TaxPayableFirst : Edu(0) += adv.EduCessPayableFirst : SHE(0) += adv.SHECessPayableFirst : SBC(0) += adv.SBCessPayableFirst : KKC(0) += adv.KrishiKalyanPayableFirst
                    Amt(1) += adv.ColumnSecond : Tax(1) += adv.TaxPayableSecond : Edu(1) += adv.EduCessPayableSecond : SHE(1) += adv.SHECessPayableSecond : SBC(1) += adv.SBCessPayableSecond : KKC(1) += adv.KrishiKalyanPayableSecond
                    Amt(2) += adv.ColumnThird : Tax(2) += adv.TaxPayableThird : Edu(2) += adv.EduCessPayableThird : SHE(2) += adv.SHECessPayableThird : SBC(2) += adv.SBCessPayableThird : KKC(2) += adv.KrishiKalyanPayableThird
                    Amt(3) += adv.ColumnFourth : Tax(3) += adv.TaxPayableFourth : Edu(3) += adv.EduCessPayableFourth : SHE(3) += adv.SHECessPayableFourth : SBC(3) += adv.SBCessPayableFourth : KKC(3) += adv.KrishiKalyanPayableFourth
                    Amt(4) += adv.ColumnFifth : Tax(4) += adv.TaxPayableFifth : Edu(4) += adv.EduCessPayableFifth : SHE(4) += adv.SHECessPayableFifth : SBC(4) += adv.SBCessPayableFifth : KKC(4) += adv.KrishiKalyanPayableFifth
                    Amt(5) += adv.ColumnSixth : Tax(5) += adv.TaxPayableSixth : Edu(5) += adv.EduCessPayableSixth : SHE(5) += adv.SHECessPayableSixth : SBC(5) += adv.SBCessPayableSixth : KKC(5) += adv.KrishiKalyanPayableSixth
                Next
            End If
            ' The holder keeps the summed cess amounts in its rate fields.
            With AdvaloremValueHolder
                ' ReCalculate reads STPayble*, EdCessRate*, SHECRate*, SBCRate* and
                ' KrishiKalyanRate* back period by period as amounts to round. Amount* is filled
                ' here but not read by ReCalculate.
                .AmountFirst = Amt(0) : .STPaybleFirst = Tax(0) : .EdCessRateFirst = Edu(0) : .SHECRateFirst = SHE(0) : .SBCRateFirst = SBC(0) : .KrishiKalyanRateFirst = KKC(0)
                .AmountSecond = Amt(1) : .STPaybleSecond = Tax(1) : .EdCessRateSecond = Edu(1) : .SHECRateSecond = SHE(1) : .SBCRateSecond = SBC(1) : .KrishiKalyanRateSecond = KKC(1)
                .AmountThird = Amt(2) : .STPaybleThird = Tax(2) : .EdCessRateThird = Edu(2) : .SHECRateThird = SHE(2) : .SBCRateThird = SBC(2) : .KrishiKalyanRateThird = KKC(2)
                .AmountFourth = Amt(3) : .STPaybleFourth = Tax(3) : .EdCessRateFourth = Edu(3) : .SHECRateFourth = SHE(3) : .SBCRateFourth = SBC(3) : .KrishiKalyanRateFourth = KKC(3)
                .AmountFifth = Amt(4) : .STPaybleFifth = Tax(4) : .EdCessRateFifth = Edu(4) : .SHECRateFifth = SHE(4) : .SBCRateFifth = SBC(4) : .KrishiKalyanRateFifth = KKC(4)
                .AmountSixth = Amt(5) : .STPaybleSixth = Tax(5) : .EdCessRateSixth = Edu(5) : .SHECRateSixth = SHE(5) : .SBCRateSixth = SBC(5) : .KrishiKalyanRateSixth = KKC(5)
            End With

            ' For specific rows only the tax and the four cess amounts are summed. No value column
            ' is totalled into SpecificValueHolder.
            Dim SpTax(5), SpEdu(5), SpSHE(5), SpSBC(5), SpKKC(5) As Double
            If SpecificList IsNot Nothing Then
                For Each spc As clsSpecific In SpecificList
                    SpTax(0) += spc.TaxPayableFirst : SpEdu(0) += spc.EduCessPayableFirst : SpSHE(0) += spc.SHECessPayableFirst : SpSBC(0) += spc.SBCessPayableFirst : SpKKC(0) += spc.KrishiKalyanPayableFirst
                    SpTax(1) += spc.TaxPayableSecond : SpEdu(1) += spc.EduCessPayableSecond : SpSHE(1) += spc.SHECessPayableSecond : SpSBC(1) += spc.SBCessPayableSecond : SpKKC(1) += spc.KrishiKalyanPayableSecond
                    SpTax(2) += spc.TaxPayableThird : SpEdu(2) += spc.EduCessPayableThird : SpSHE(2) += spc.SHECessPayableThird : SpSBC(2) += spc.SBCessPayableThird : SpKKC(2) += spc.KrishiKalyanPayableThird
                    SpTax(3) += spc.TaxPayableFourth : SpEdu(3) += spc.EduCessPayableFourth : SpSHE(3) += spc.SHECessPayableFourth : SpSBC(3) += spc.SBCessPayableFourth : SpKKC(3) += spc.KrishiKalyanPayableFourth
                    SpTax(4) += spc.TaxPayableFifth : SpEdu(4) += spc.EduCessPayableFifth : SpSHE(4) += spc.SHECessPayableFifth : SpSBC(4) += spc.SBCessPayableFifth : SpKKC(4) += spc.KrishiKalyanPayableFifth
                    SpTax(5) += spc.TaxPayableSixth : SpEdu(5) += spc.EduCessPayableSixth : SpSHE(5) += spc.SHECessPayableSixth : SpSBC(5) += spc.SBCessPayableSixth : SpKKC(5) += spc.KrishiKalyanPayableSixth
                Next
            End If
            With SpecificValueHolder
                ' Tax sums go into SpecificTotal* and cess sums into the *Amount* fields.
                ' ReCalculate adds SpecificTotal and the education and SHE amounts to the matching
                ' ad valorem sums, but rounds the SB and Krishi Kalyan amounts on their own into
                ' B1_23 and B1_26.
                .SpecificTotalFirst = SpTax(0) : .EdCessAmountFirst = SpEdu(0) : .SHECAmountFirst = SpSHE(0) : .SBCessAmountFirst = SpSBC(0) : .KrishiKalyanCessAmountFirst = SpKKC(0)
                .SpecificTotalSecond = SpTax(1) : .EdCessAmountSecond = SpEdu(1) : .SHECAmountSecond = SpSHE(1) : .SBCessAmountSecond = SpSBC(1) : .KrishiKalyanCessAmountSecond = SpKKC(1)
                .SpecificTotalThird = SpTax(2) : .EdCessAmountThird = SpEdu(2) : .SHECAmountThird = SpSHE(2) : .SBCessAmountThird = SpSBC(2) : .KrishiKalyanCessAmountThird = SpKKC(2)
                .SpecificTotalFourth = SpTax(3) : .EdCessAmountFourth = SpEdu(3) : .SHECAmountFourth = SpSHE(3) : .SBCessAmountFourth = SpSBC(3) : .KrishiKalyanCessAmountFourth = SpKKC(3)
                .SpecificTotalFifth = SpTax(4) : .EdCessAmountFifth = SpEdu(4) : .SHECAmountFifth = SpSHE(4) : .SBCessAmountFifth = SpSBC(4) : .KrishiKalyanCessAmountFifth = SpKKC(4)
                .SpecificTotalSixth = SpTax(5) : .EdCessAmountSixth = SpEdu(5) : .SHECAmountSixth = SpSHE(5) : .SBCessAmountSixth = SpSBC(5) : .KrishiKalyanCessAmountSixth = SpKKC(5)
            End With
        Catch ex As Exception
            ' After an exception a message is shown, and the holders may be only partly written.
            ' Fields assigned before the failure keep their new sums, and the rest keep the values
            ' of the previous pass.
            MessageBox.Show("B1 AdvaloremReCalculate " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Clearing the flag here lets later list changes be summed again, even after a
            ' failure.
            IsBusyAdvaloremCalculation = False
        End Try
        ' ReCalculate is called after the Try block, so it runs even when summing failed. The call
        ' sits outside the busy window, so a pending re-sum that ReCalculate replays from its
        ' Finally is not dropped by the guard at the top.
        ReCalculate()
    End Sub

    ''' <summary>
    ''' With a single ad valorem row, that row takes the net taxable value (B1.14) of each period, so the
    ''' rate-wise break up (B1.15) matches it.
    ''' </summary>
    Private Sub AutofillAdvalorem()
        Try
            ' The split is written only when there is exactly one row; with zero rows, several
            ' rows or a Nothing list nothing is written. The method copies B1_14 as currently
            ' stored, so ReCalculate must already have produced it. Example: B1_14_First 900 sets
            ' the sole row's ColumnFirst to 900.
            If AdvaloremList IsNot Nothing AndAlso AdvaloremList.Count = 1 Then
                ' All six columns are copied, including Third to Sixth, which the half-yearly
                ' branch of ReCalculate does not compute.
                With AdvaloremList(0)
                    .ColumnFirst = B1_14_First
                    .ColumnSecond = B1_14_Second
                    .ColumnThird = B1_14_Third
                    .ColumnFourth = B1_14_Fourth
                    .ColumnFifth = B1_14_Fifth
                    .ColumnSixth = B1_14_Sixth
                End With
            End If
        Catch ex As Exception
            ' A failure shows a message; columns assigned before it keep their new values.
            MessageBox.Show("B1 AutofillAdvalorem " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' HTML explanation of the tax worked out from the ad valorem and specific rate rows, period by period.
    ''' </summary>
    Public Function getHtmlExplanation() As String
        ' The builder is created outside the Try so that partial text can be returned. The heading
        ' is appended only after both row loops, so a failure inside a loop returns an empty
        ' string.
        Dim sb As New System.Text.StringBuilder
        Try
            Dim Cols() As enmRetCol = {enmRetCol.First, enmRetCol.Second, enmRetCol.Third, enmRetCol.Fourth, enmRetCol.Fifth, enmRetCol.Sixth}
            ' Example: a half-yearly return with two ad valorem rows yields 4 row strings (2 rows
            ' × 2 periods). Any other period type with the same rows yields 12.
            Dim nCols As Integer = If(ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly, 2, 6)
            Dim AdvRows As New List(Of String)
            ' Both lists must be set. Iterating a Nothing list throws, which lands in the Catch
            ' and returns an empty string.
            For Each adv As clsAdvalorem In AdvaloremList
                Dim Amt() As Double = {adv.ColumnFirst, adv.ColumnSecond, adv.ColumnThird, adv.ColumnFourth, adv.ColumnFifth, adv.ColumnSixth}
                Dim Tax() As Double = {adv.TaxPayableFirst, adv.TaxPayableSecond, adv.TaxPayableThird, adv.TaxPayableFourth, adv.TaxPayableFifth, adv.TaxPayableSixth}
                Dim Edu() As Double = {adv.EduCessPayableFirst, adv.EduCessPayableSecond, adv.EduCessPayableThird, adv.EduCessPayableFourth, adv.EduCessPayableFifth, adv.EduCessPayableSixth}
                Dim SHE() As Double = {adv.SHECessPayableFirst, adv.SHECessPayableSecond, adv.SHECessPayableThird, adv.SHECessPayableFourth, adv.SHECessPayableFifth, adv.SHECessPayableSixth}
                For I As Integer = 0 To nCols - 1
                    ' The first cell is Me(Cols(I)), the class's default property for that period.
                    ' Then comes amount × rate string = tax with two and four decimals, and the
                    ' education and SHE cess with four decimals. The SB and Krishi Kalyan amounts
                    ' are not shown. Example: amount 1000, rate string 14 and tax 140 render as
                    ' 1,000.00×14% = 140.0000 in a culture using comma grouping.
                    AdvRows.Add(String.Format("<tr><td>{0}</td><td>{1:N2}&times;{2}% = {3:N4}</td><td>{4:N4}</td><td>{5:N4}</td></tr>", Me(Cols(I)), Amt(I), adv.TaxRateString, Tax(I), Edu(I), SHE(I)))
                Next
            Next
            Dim SpcRows As New List(Of String)
            For Each spc As clsSpecific In SpecificList
                Dim Units() As Double = {spc.ColumnFirst, spc.ColumnSecond, spc.ColumnThird, spc.ColumnFourth, spc.ColumnFifth, spc.ColumnSixth}
                Dim Tax() As Double = {spc.TaxPayableFirst, spc.TaxPayableSecond, spc.TaxPayableThird, spc.TaxPayableFourth, spc.TaxPayableFifth, spc.TaxPayableSixth}
                Dim Edu() As Double = {spc.EduCessPayableFirst, spc.EduCessPayableSecond, spc.EduCessPayableThird, spc.EduCessPayableFourth, spc.EduCessPayableFifth, spc.EduCessPayableSixth}
                Dim SHE() As Double = {spc.SHECessPayableFirst, spc.SHECessPayableSecond, spc.SHECessPayableThird, spc.SHECessPayableFourth, spc.SHECessPayableFifth, spc.SHECessPayableSixth}
                For I As Integer = 0 To nCols - 1
                    ' Specific rows show the quantity times the rate string with no percent sign,
                    ' then the tax and the two cesses in the same layout as the ad valorem rows.
                    SpcRows.Add(String.Format("<tr><td>{0}</td><td>{1:N2}&times;{2} = {3:N4}</td><td>{4:N4}</td><td>{5:N4}</td></tr>", Me(Cols(I)), Units(I), spc.SpcTaxRateString, Tax(I), Edu(I), SHE(I)))
                Next
            Next
            ' A Nothing ServiceName becomes an empty heading, and the name is HTML-encoded before
            ' it is inserted.
            sb.AppendFormat("<h2>{0}</h2>", System.Net.WebUtility.HtmlEncode(If(ServiceName, "")))
            ' Each holder receives its row strings, and the text it returns is appended. The
            ' holders carry the sums from the last AdvaloremReCalculate, so they reflect the rows
            ' only if that pass has run since the rows last changed.
            sb.Append(AdvaloremValueHolder.getHtmExplanation(AdvRows))
            sb.Append(SpecificValueHolder.getHtmExplanation(SpcRows))
        Catch ex As Exception
            ' A message appears only under an attached debugger; otherwise a failure is silent and
            ' the partial text is returned.
            If Debugger.IsAttached Then
                MessageBox.Show("Src: B1 getHtmlExplanation" & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Works out the B1 rows: gross taxable value (1..6 into 7), deductions (8..12 into 13), net taxable
    ''' value (14), and, where the AutoCalc flags are on, tax, cesses and their totals from the rate holders.
    ''' Half-yearly returns use the First and Second columns only.
    ''' </summary>
    Public Sub ReCalculate()
        ' A nested call returns at once instead of recursing, for example one triggered by a
        ' setter or event fired while the rows below are assigned. A pending re-sum is handled in
        ' the Finally block.
        If IsBusyInCalculating Then Exit Sub
        IsBusyInCalculating = True
        Try
            ' Without partial reverse charge row 6 stays zero, so it is not added to the gross taxable value.
            If Not IsProviderPartialReverseCharge Then
                    ' B1_6_Total is cleared with the columns, and it is also recomputed from the
                    ' zeroed columns in the totals below.
                    B1_6_First = 0
                    B1_6_Second = 0
                    B1_6_Third = 0
                    B1_6_Fourth = 0
                    B1_6_Fifth = 0
                    B1_6_Sixth = 0
                    B1_6_Total = 0
            End If
            ' Half-yearly returns compute and total only the First and Second columns. Third to
            ' Sixth keep whatever they hold and are left out of every Total. Any other period type
            ' computes all six columns.
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                ' Row 7 adds rows 1 to 6, row 13 adds deductions 8 to 12, and row 14 is their
                ' difference with no floor. Example: 1000 and 200 in rows 1 and 2 give 1200;
                ' deductions of 300 give B1_14_First 900. Deductions above the gross give a
                ' negative B1_14.
                B1_7_First = B1_1_First + B1_2_First + B1_3_First + B1_4_First + B1_5_First + B1_6_First
                B1_13_First = B1_8_First + B1_9_First + B1_10_First + B1_11_First + B1_12_First
                B1_14_First = B1_7_First - B1_13_First
                If AutoCalcSTPayable Then
                    ' The two tax sums are added before rounding, and halves go away from zero.
                    ' Example: 100.25 + 22.25 = 122.5 gives 123, where the default to-even rule
                    ' would give 122.
                    B1_17_First = Math.Round(AdvaloremValueHolder.STPaybleFirst + SpecificValueHolder.SpecificTotalFirst, MidpointRounding.AwayFromZero)
                End If
                ' B1_18 is never computed here. A large taxpayer keeps the value entered; for
                ' anyone else it is forced to zero on each pass.
                If NotLargeTaxPayer Then
                    B1_18_First = 0
                End If
                ' Row 19 is derived on every pass, whether or not AutoCalcSTPayable is on.
                ' Example: B1_17 1000 and B1_18 50 give 950.
                B1_19_First = B1_17_First - B1_18_First
                If AutoCalcEduCessPayable Then
                    ' The ad valorem and specific education cess sums are added, then rounded away
                    ' from zero.
                    B1_20_First = Math.Round(AdvaloremValueHolder.EdCessRateFirst + SpecificValueHolder.EdCessAmountFirst, MidpointRounding.AwayFromZero)
                    ' For any FinancialYear other than the exact string 2015-2016, 2 percent of
                    ' B1_18 is subtracted. That amount is rounded with Math.Round's default
                    ' to-even rule. Example: cess 30 with B1_18 1000 gives 30 − 20 = 10.
                    If FinancialYear <> "2015-2016" Then
                        B1_20_First = B1_20_First - Math.Round(B1_18_First * 2D * 0.01)
                    End If
                    ' By now the value is whole, so this zeroes any result of 0 or less. Example:
                    ' cess 15 with B1_18 1000 gives −5, which becomes 0.
                    If B1_20_First < 1 Then B1_20_First = 0
                End If
                If AutoCalcSHECPayable Then
                    ' The SHE cess is built like B1_20 from the SHE sums of both holders.
                    B1_21_First = Math.Round(AdvaloremValueHolder.SHECRateFirst + SpecificValueHolder.SHECAmountFirst, MidpointRounding.AwayFromZero)
                    ' The reduction here is 1 percent of B1_18. Example: B1_18 1000 subtracts 10,
                    ' so a cess of 8 ends at −2 and is clamped to 0 below.
                    If FinancialYear <> "2015-2016" Then
                        B1_21_First = B1_21_First - Math.Round(B1_18_First * 1D * 0.01)
                    End If
                    If B1_21_First < 1 Then B1_21_First = 0
                End If
                If AutoCalcSBCessPayable Then
                    ' The ad valorem and specific SB cess are rounded and clamped separately, and
                    ' no B1_18 reduction applies. Example: an ad valorem sum of 0.4 rounds to 0,
                    ' while 0.5 rounds away from zero to 1 and survives the clamp.
                    B1_SBCess_First = Math.Round(AdvaloremValueHolder.SBCRateFirst, MidpointRounding.AwayFromZero)
                    If B1_SBCess_First < 1 Then B1_SBCess_First = 0
                    B1_23_First = Math.Round(SpecificValueHolder.SBCessAmountFirst, MidpointRounding.AwayFromZero)
                    If B1_23_First < 1 Then B1_23_First = 0
                End If
                ' Row 24 is recomputed even when AutoCalcSBCessPayable is off, so it always
                ' matches the two rows as they now stand.
                B1_24_First = B1_SBCess_First + B1_23_First
                If AutoCalcKrishiKalyanPayable Then
                    ' The Krishi Kalyan rows follow the SB cess pattern: two independently rounded
                    ' and clamped parts with no B1_18 reduction.
                    B1_25_First = Math.Round(AdvaloremValueHolder.KrishiKalyanRateFirst, MidpointRounding.AwayFromZero)
                    If B1_25_First < 1 Then B1_25_First = 0
                    B1_26_First = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountFirst, MidpointRounding.AwayFromZero)
                    If B1_26_First < 1 Then B1_26_First = 0
                End If
                ' Row 27 is refreshed on every pass from the two Krishi Kalyan rows.
                B1_27_First = B1_25_First + B1_26_First

                ' The Second column repeats the First column's rules with the Second sums and
                ' B1_18_Second.
                B1_7_Second = B1_1_Second + B1_2_Second + B1_3_Second + B1_4_Second + B1_5_Second + B1_6_Second
                B1_13_Second = B1_8_Second + B1_9_Second + B1_10_Second + B1_11_Second + B1_12_Second
                B1_14_Second = B1_7_Second - B1_13_Second
                If AutoCalcSTPayable Then
                    B1_17_Second = Math.Round(AdvaloremValueHolder.STPaybleSecond + SpecificValueHolder.SpecificTotalSecond, MidpointRounding.AwayFromZero)
                End If
                If NotLargeTaxPayer Then
                    B1_18_Second = 0
                End If
                B1_19_Second = B1_17_Second - B1_18_Second
                If AutoCalcEduCessPayable Then
                    B1_20_Second = Math.Round(AdvaloremValueHolder.EdCessRateSecond + SpecificValueHolder.EdCessAmountSecond, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_20_Second = B1_20_Second - Math.Round(B1_18_Second * 2D * 0.01)
                    End If
                    If B1_20_Second < 1 Then B1_20_Second = 0
                End If
                If AutoCalcSHECPayable Then
                    B1_21_Second = Math.Round(AdvaloremValueHolder.SHECRateSecond + SpecificValueHolder.SHECAmountSecond, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_21_Second = B1_21_Second - Math.Round(B1_18_Second * 1D * 0.01)
                    End If
                    If B1_21_Second < 1 Then B1_21_Second = 0
                End If
                If AutoCalcSBCessPayable Then
                    B1_SBCess_Second = Math.Round(AdvaloremValueHolder.SBCRateSecond, MidpointRounding.AwayFromZero)
                    If B1_SBCess_Second < 1 Then B1_SBCess_Second = 0
                    B1_23_Second = Math.Round(SpecificValueHolder.SBCessAmountSecond, MidpointRounding.AwayFromZero)
                    If B1_23_Second < 1 Then B1_23_Second = 0
                End If
                B1_24_Second = B1_SBCess_Second + B1_23_Second
                If AutoCalcKrishiKalyanPayable Then
                    B1_25_Second = Math.Round(AdvaloremValueHolder.KrishiKalyanRateSecond, MidpointRounding.AwayFromZero)
                    If B1_25_Second < 1 Then B1_25_Second = 0
                    B1_26_Second = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountSecond, MidpointRounding.AwayFromZero)
                    If B1_26_Second < 1 Then B1_26_Second = 0
                End If
                B1_27_Second = B1_25_Second + B1_26_Second

                ' Each Total adds only the two half-year columns. Example: B1_17 500 and 700 give
                ' B1_17_Total 1200. Values left in Third to Sixth are ignored.
                B1_1_Total = B1_1_First + B1_1_Second
                B1_2_Total = B1_2_First + B1_2_Second
                B1_3_Total = B1_3_First + B1_3_Second
                B1_4_Total = B1_4_First + B1_4_Second
                B1_5_Total = B1_5_First + B1_5_Second
                B1_6_Total = B1_6_First + B1_6_Second
                B1_7_Total = B1_7_First + B1_7_Second
                B1_8_Total = B1_8_First + B1_8_Second
                B1_9_Total = B1_9_First + B1_9_Second
                B1_10_Total = B1_10_First + B1_10_Second
                B1_11_Total = B1_11_First + B1_11_Second
                B1_12_Total = B1_12_First + B1_12_Second
                B1_13_Total = B1_13_First + B1_13_Second
                B1_14_Total = B1_14_First + B1_14_Second
                B1_17_Total = B1_17_First + B1_17_Second
                B1_18_Total = B1_18_First + B1_18_Second
                B1_19_Total = B1_19_First + B1_19_Second
                B1_20_Total = B1_20_First + B1_20_Second
                B1_21_Total = B1_21_First + B1_21_Second
                B1_SBCess_Total = B1_SBCess_First + B1_SBCess_Second
                B1_23_Total = B1_23_First + B1_23_Second
                B1_24_Total = B1_24_First + B1_24_Second
                B1_25_Total = B1_25_First + B1_25_Second
                B1_26_Total = B1_26_First + B1_26_Second
                B1_27_Total = B1_27_First + B1_27_Second
            Else
                ' These are the same per-column rules as the half-yearly branch, repeated for all
                ' six columns. A change to any formula has to be made in both branches and in
                ' every column for the two period types to stay in step.
                B1_7_First = B1_1_First + B1_2_First + B1_3_First + B1_4_First + B1_5_First + B1_6_First
                B1_13_First = B1_8_First + B1_9_First + B1_10_First + B1_11_First + B1_12_First
                B1_14_First = B1_7_First - B1_13_First
                If AutoCalcSTPayable Then
                    B1_17_First = Math.Round(AdvaloremValueHolder.STPaybleFirst + SpecificValueHolder.SpecificTotalFirst, MidpointRounding.AwayFromZero)
                End If
                If NotLargeTaxPayer Then
                    B1_18_First = 0
                End If
                B1_19_First = B1_17_First - B1_18_First
                If AutoCalcEduCessPayable Then
                    B1_20_First = Math.Round(AdvaloremValueHolder.EdCessRateFirst + SpecificValueHolder.EdCessAmountFirst, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_20_First = B1_20_First - Math.Round(B1_18_First * 2D * 0.01)
                    End If
                    If B1_20_First < 1 Then B1_20_First = 0
                End If
                If AutoCalcSHECPayable Then
                    B1_21_First = Math.Round(AdvaloremValueHolder.SHECRateFirst + SpecificValueHolder.SHECAmountFirst, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_21_First = B1_21_First - Math.Round(B1_18_First * 1D * 0.01)
                    End If
                    If B1_21_First < 1 Then B1_21_First = 0
                End If
                If AutoCalcSBCessPayable Then
                    B1_SBCess_First = Math.Round(AdvaloremValueHolder.SBCRateFirst, MidpointRounding.AwayFromZero)
                    If B1_SBCess_First < 1 Then B1_SBCess_First = 0
                    B1_23_First = Math.Round(SpecificValueHolder.SBCessAmountFirst, MidpointRounding.AwayFromZero)
                    If B1_23_First < 1 Then B1_23_First = 0
                End If
                B1_24_First = B1_SBCess_First + B1_23_First
                If AutoCalcKrishiKalyanPayable Then
                    B1_25_First = Math.Round(AdvaloremValueHolder.KrishiKalyanRateFirst, MidpointRounding.AwayFromZero)
                    If B1_25_First < 1 Then B1_25_First = 0
                    B1_26_First = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountFirst, MidpointRounding.AwayFromZero)
                    If B1_26_First < 1 Then B1_26_First = 0
                End If
                B1_27_First = B1_25_First + B1_26_First

                B1_7_Second = B1_1_Second + B1_2_Second + B1_3_Second + B1_4_Second + B1_5_Second + B1_6_Second
                B1_13_Second = B1_8_Second + B1_9_Second + B1_10_Second + B1_11_Second + B1_12_Second
                B1_14_Second = B1_7_Second - B1_13_Second
                If AutoCalcSTPayable Then
                    B1_17_Second = Math.Round(AdvaloremValueHolder.STPaybleSecond + SpecificValueHolder.SpecificTotalSecond, MidpointRounding.AwayFromZero)
                End If
                If NotLargeTaxPayer Then
                    B1_18_Second = 0
                End If
                B1_19_Second = B1_17_Second - B1_18_Second
                If AutoCalcEduCessPayable Then
                    B1_20_Second = Math.Round(AdvaloremValueHolder.EdCessRateSecond + SpecificValueHolder.EdCessAmountSecond, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_20_Second = B1_20_Second - Math.Round(B1_18_Second * 2D * 0.01)
                    End If
                    If B1_20_Second < 1 Then B1_20_Second = 0
                End If
                If AutoCalcSHECPayable Then
                    B1_21_Second = Math.Round(AdvaloremValueHolder.SHECRateSecond + SpecificValueHolder.SHECAmountSecond, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_21_Second = B1_21_Second - Math.Round(B1_18_Second * 1D * 0.01)
                    End If
                    If B1_21_Second < 1 Then B1_21_Second = 0
                End If
                If AutoCalcSBCessPayable Then
                    B1_SBCess_Second = Math.Round(AdvaloremValueHolder.SBCRateSecond, MidpointRounding.AwayFromZero)
                    If B1_SBCess_Second < 1 Then B1_SBCess_Second = 0
                    B1_23_Second = Math.Round(SpecificValueHolder.SBCessAmountSecond, MidpointRounding.AwayFromZero)
                    If B1_23_Second < 1 Then B1_23_Second = 0
                End If
                B1_24_Second = B1_SBCess_Second + B1_23_Second
                If AutoCalcKrishiKalyanPayable Then
                    B1_25_Second = Math.Round(AdvaloremValueHolder.KrishiKalyanRateSecond, MidpointRounding.AwayFromZero)
                    If B1_25_Second < 1 Then B1_25_Second = 0
                    B1_26_Second = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountSecond, MidpointRounding.AwayFromZero)
                    If B1_26_Second < 1 Then B1_26_Second = 0
                End If
                B1_27_Second = B1_25_Second + B1_26_Second

                ' The Third column follows the same rules with the Third sums and B1_18_Third.
                B1_7_Third = B1_1_Third + B1_2_Third + B1_3_Third + B1_4_Third + B1_5_Third + B1_6_Third
                B1_13_Third = B1_8_Third + B1_9_Third + B1_10_Third + B1_11_Third + B1_12_Third
                B1_14_Third = B1_7_Third - B1_13_Third
                If AutoCalcSTPayable Then
                    B1_17_Third = Math.Round(AdvaloremValueHolder.STPaybleThird + SpecificValueHolder.SpecificTotalThird, MidpointRounding.AwayFromZero)
                End If
                If NotLargeTaxPayer Then
                    B1_18_Third = 0
                End If
                B1_19_Third = B1_17_Third - B1_18_Third
                If AutoCalcEduCessPayable Then
                    B1_20_Third = Math.Round(AdvaloremValueHolder.EdCessRateThird + SpecificValueHolder.EdCessAmountThird, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_20_Third = B1_20_Third - Math.Round(B1_18_Third * 2D * 0.01)
                    End If
                    If B1_20_Third < 1 Then B1_20_Third = 0
                End If
                If AutoCalcSHECPayable Then
                    B1_21_Third = Math.Round(AdvaloremValueHolder.SHECRateThird + SpecificValueHolder.SHECAmountThird, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_21_Third = B1_21_Third - Math.Round(B1_18_Third * 1D * 0.01)
                    End If
                    If B1_21_Third < 1 Then B1_21_Third = 0
                End If
                If AutoCalcSBCessPayable Then
                    B1_SBCess_Third = Math.Round(AdvaloremValueHolder.SBCRateThird, MidpointRounding.AwayFromZero)
                    If B1_SBCess_Third < 1 Then B1_SBCess_Third = 0
                    B1_23_Third = Math.Round(SpecificValueHolder.SBCessAmountThird, MidpointRounding.AwayFromZero)
                    If B1_23_Third < 1 Then B1_23_Third = 0
                End If
                B1_24_Third = B1_SBCess_Third + B1_23_Third
                If AutoCalcKrishiKalyanPayable Then
                    B1_25_Third = Math.Round(AdvaloremValueHolder.KrishiKalyanRateThird, MidpointRounding.AwayFromZero)
                    If B1_25_Third < 1 Then B1_25_Third = 0
                    B1_26_Third = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountThird, MidpointRounding.AwayFromZero)
                    If B1_26_Third < 1 Then B1_26_Third = 0
                End If
                B1_27_Third = B1_25_Third + B1_26_Third

                ' Rows 7 to 21 of this column use the Fourth fields. Rows 23 to 27 are the
                ' B1_*_Forth fields, which the totals below and the Total functions read.
                B1_7_Fourth = B1_1_Fourth + B1_2_Fourth + B1_3_Fourth + B1_4_Fourth + B1_5_Fourth + B1_6_Fourth
                B1_13_Fourth = B1_8_Fourth + B1_9_Fourth + B1_10_Fourth + B1_11_Fourth + B1_12_Fourth
                B1_14_Fourth = B1_7_Fourth - B1_13_Fourth
                If AutoCalcSTPayable Then
                    B1_17_Fourth = Math.Round(AdvaloremValueHolder.STPaybleFourth + SpecificValueHolder.SpecificTotalFourth, MidpointRounding.AwayFromZero)
                End If
                If NotLargeTaxPayer Then
                    B1_18_Fourth = 0
                End If
                B1_19_Fourth = B1_17_Fourth - B1_18_Fourth
                If AutoCalcEduCessPayable Then
                    B1_20_Fourth = Math.Round(AdvaloremValueHolder.EdCessRateFourth + SpecificValueHolder.EdCessAmountFourth, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_20_Fourth = B1_20_Fourth - Math.Round(B1_18_Fourth * 2D * 0.01)
                    End If
                    If B1_20_Fourth < 1 Then B1_20_Fourth = 0
                End If
                If AutoCalcSHECPayable Then
                    B1_21_Fourth = Math.Round(AdvaloremValueHolder.SHECRateFourth + SpecificValueHolder.SHECAmountFourth, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_21_Fourth = B1_21_Fourth - Math.Round(B1_18_Fourth * 1D * 0.01)
                    End If
                    If B1_21_Fourth < 1 Then B1_21_Fourth = 0
                End If
                If AutoCalcSBCessPayable Then
                    B1_SBCess_Fourth = Math.Round(AdvaloremValueHolder.SBCRateFourth, MidpointRounding.AwayFromZero)
                    If B1_SBCess_Fourth < 1 Then B1_SBCess_Fourth = 0
                    B1_23_Forth = Math.Round(SpecificValueHolder.SBCessAmountFourth, MidpointRounding.AwayFromZero)
                    If B1_23_Forth < 1 Then B1_23_Forth = 0
                End If
                B1_24_Forth = B1_SBCess_Fourth + B1_23_Forth
                If AutoCalcKrishiKalyanPayable Then
                    B1_25_Forth = Math.Round(AdvaloremValueHolder.KrishiKalyanRateFourth, MidpointRounding.AwayFromZero)
                    If B1_25_Forth < 1 Then B1_25_Forth = 0
                    B1_26_Forth = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountFourth, MidpointRounding.AwayFromZero)
                    If B1_26_Forth < 1 Then B1_26_Forth = 0
                End If
                B1_27_Forth = B1_25_Forth + B1_26_Forth

                ' The Fifth column applies the same rules to the Fifth sums.
                B1_7_Fifth = B1_1_Fifth + B1_2_Fifth + B1_3_Fifth + B1_4_Fifth + B1_5_Fifth + B1_6_Fifth
                B1_13_Fifth = B1_8_Fifth + B1_9_Fifth + B1_10_Fifth + B1_11_Fifth + B1_12_Fifth
                B1_14_Fifth = B1_7_Fifth - B1_13_Fifth
                If AutoCalcSTPayable Then
                    B1_17_Fifth = Math.Round(AdvaloremValueHolder.STPaybleFifth + SpecificValueHolder.SpecificTotalFifth, MidpointRounding.AwayFromZero)
                End If
                If NotLargeTaxPayer Then
                    B1_18_Fifth = 0
                End If
                B1_19_Fifth = B1_17_Fifth - B1_18_Fifth
                If AutoCalcEduCessPayable Then
                    B1_20_Fifth = Math.Round(AdvaloremValueHolder.EdCessRateFifth + SpecificValueHolder.EdCessAmountFifth, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_20_Fifth = B1_20_Fifth - Math.Round(B1_18_Fifth * 2D * 0.01)
                    End If
                    If B1_20_Fifth < 1 Then B1_20_Fifth = 0
                End If
                If AutoCalcSHECPayable Then
                    B1_21_Fifth = Math.Round(AdvaloremValueHolder.SHECRateFifth + SpecificValueHolder.SHECAmountFifth, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_21_Fifth = B1_21_Fifth - Math.Round(B1_18_Fifth * 1D * 0.01)
                    End If
                    If B1_21_Fifth < 1 Then B1_21_Fifth = 0
                End If
                If AutoCalcSBCessPayable Then
                    B1_SBCess_Fifth = Math.Round(AdvaloremValueHolder.SBCRateFifth, MidpointRounding.AwayFromZero)
                    If B1_SBCess_Fifth < 1 Then B1_SBCess_Fifth = 0
                    B1_23_Fifth = Math.Round(SpecificValueHolder.SBCessAmountFifth, MidpointRounding.AwayFromZero)
                    If B1_23_Fifth < 1 Then B1_23_Fifth = 0
                End If
                B1_24_Fifth = B1_SBCess_Fifth + B1_23_Fifth
                If AutoCalcKrishiKalyanPayable Then
                    B1_25_Fifth = Math.Round(AdvaloremValueHolder.KrishiKalyanRateFifth, MidpointRounding.AwayFromZero)
                    If B1_25_Fifth < 1 Then B1_25_Fifth = 0
                    B1_26_Fifth = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountFifth, MidpointRounding.AwayFromZero)
                    If B1_26_Fifth < 1 Then B1_26_Fifth = 0
                End If
                B1_27_Fifth = B1_25_Fifth + B1_26_Fifth

                ' The Sixth column applies the same rules to the Sixth sums.
                B1_7_Sixth = B1_1_Sixth + B1_2_Sixth + B1_3_Sixth + B1_4_Sixth + B1_5_Sixth + B1_6_Sixth
                B1_13_Sixth = B1_8_Sixth + B1_9_Sixth + B1_10_Sixth + B1_11_Sixth + B1_12_Sixth
                B1_14_Sixth = B1_7_Sixth - B1_13_Sixth
                If AutoCalcSTPayable Then
                    B1_17_Sixth = Math.Round(AdvaloremValueHolder.STPaybleSixth + SpecificValueHolder.SpecificTotalSixth, MidpointRounding.AwayFromZero)
                End If
                If NotLargeTaxPayer Then
                    B1_18_Sixth = 0
                End If
                B1_19_Sixth = B1_17_Sixth - B1_18_Sixth
                If AutoCalcEduCessPayable Then
                    B1_20_Sixth = Math.Round(AdvaloremValueHolder.EdCessRateSixth + SpecificValueHolder.EdCessAmountSixth, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_20_Sixth = B1_20_Sixth - Math.Round(B1_18_Sixth * 2D * 0.01)
                    End If
                    If B1_20_Sixth < 1 Then B1_20_Sixth = 0
                End If
                If AutoCalcSHECPayable Then
                    B1_21_Sixth = Math.Round(AdvaloremValueHolder.SHECRateSixth + SpecificValueHolder.SHECAmountSixth, MidpointRounding.AwayFromZero)
                    If FinancialYear <> "2015-2016" Then
                        B1_21_Sixth = B1_21_Sixth - Math.Round(B1_18_Sixth * 1D * 0.01)
                    End If
                    If B1_21_Sixth < 1 Then B1_21_Sixth = 0
                End If
                If AutoCalcSBCessPayable Then
                    B1_SBCess_Sixth = Math.Round(AdvaloremValueHolder.SBCRateSixth, MidpointRounding.AwayFromZero)
                    If B1_SBCess_Sixth < 1 Then B1_SBCess_Sixth = 0
                    B1_23_Sixth = Math.Round(SpecificValueHolder.SBCessAmountSixth, MidpointRounding.AwayFromZero)
                    If B1_23_Sixth < 1 Then B1_23_Sixth = 0
                End If
                B1_24_Sixth = B1_SBCess_Sixth + B1_23_Sixth
                If AutoCalcKrishiKalyanPayable Then
                    B1_25_Sixth = Math.Round(AdvaloremValueHolder.KrishiKalyanRateSixth, MidpointRounding.AwayFromZero)
                    If B1_25_Sixth < 1 Then B1_25_Sixth = 0
                    B1_26_Sixth = Math.Round(SpecificValueHolder.KrishiKalyanCessAmountSixth, MidpointRounding.AwayFromZero)
                    If B1_26_Sixth < 1 Then B1_26_Sixth = 0
                End If
                B1_27_Sixth = B1_25_Sixth + B1_26_Sixth

                ' Each Total adds all six columns. Example: B1_14 of 900, 0, 0, 300, 0, 0 gives
                ' B1_14_Total 1200.
                B1_1_Total = B1_1_First + B1_1_Second + B1_1_Third + B1_1_Fourth + B1_1_Fifth + B1_1_Sixth
                B1_2_Total = B1_2_First + B1_2_Second + B1_2_Third + B1_2_Fourth + B1_2_Fifth + B1_2_Sixth
                B1_3_Total = B1_3_First + B1_3_Second + B1_3_Third + B1_3_Fourth + B1_3_Fifth + B1_3_Sixth
                B1_4_Total = B1_4_First + B1_4_Second + B1_4_Third + B1_4_Fourth + B1_4_Fifth + B1_4_Sixth
                B1_5_Total = B1_5_First + B1_5_Second + B1_5_Third + B1_5_Fourth + B1_5_Fifth + B1_5_Sixth
                B1_6_Total = B1_6_First + B1_6_Second + B1_6_Third + B1_6_Fourth + B1_6_Fifth + B1_6_Sixth
                B1_7_Total = B1_7_First + B1_7_Second + B1_7_Third + B1_7_Fourth + B1_7_Fifth + B1_7_Sixth
                B1_8_Total = B1_8_First + B1_8_Second + B1_8_Third + B1_8_Fourth + B1_8_Fifth + B1_8_Sixth
                B1_9_Total = B1_9_First + B1_9_Second + B1_9_Third + B1_9_Fourth + B1_9_Fifth + B1_9_Sixth
                B1_10_Total = B1_10_First + B1_10_Second + B1_10_Third + B1_10_Fourth + B1_10_Fifth + B1_10_Sixth
                B1_11_Total = B1_11_First + B1_11_Second + B1_11_Third + B1_11_Fourth + B1_11_Fifth + B1_11_Sixth
                B1_12_Total = B1_12_First + B1_12_Second + B1_12_Third + B1_12_Fourth + B1_12_Fifth + B1_12_Sixth
                B1_13_Total = B1_13_First + B1_13_Second + B1_13_Third + B1_13_Fourth + B1_13_Fifth + B1_13_Sixth
                B1_14_Total = B1_14_First + B1_14_Second + B1_14_Third + B1_14_Fourth + B1_14_Fifth + B1_14_Sixth
                B1_17_Total = B1_17_First + B1_17_Second + B1_17_Third + B1_17_Fourth + B1_17_Fifth + B1_17_Sixth
                B1_18_Total = B1_18_First + B1_18_Second + B1_18_Third + B1_18_Fourth + B1_18_Fifth + B1_18_Sixth
                B1_19_Total = B1_19_First + B1_19_Second + B1_19_Third + B1_19_Fourth + B1_19_Fifth + B1_19_Sixth
                B1_20_Total = B1_20_First + B1_20_Second + B1_20_Third + B1_20_Fourth + B1_20_Fifth + B1_20_Sixth
                B1_21_Total = B1_21_First + B1_21_Second + B1_21_Third + B1_21_Fourth + B1_21_Fifth + B1_21_Sixth
                B1_SBCess_Total = B1_SBCess_First + B1_SBCess_Second + B1_SBCess_Third + B1_SBCess_Fourth + B1_SBCess_Fifth + B1_SBCess_Sixth
                ' The fourth term of rows 23 to 27 is the Forth field written above.
                B1_23_Total = B1_23_First + B1_23_Second + B1_23_Third + B1_23_Forth + B1_23_Fifth + B1_23_Sixth
                B1_24_Total = B1_24_First + B1_24_Second + B1_24_Third + B1_24_Forth + B1_24_Fifth + B1_24_Sixth
                B1_25_Total = B1_25_First + B1_25_Second + B1_25_Third + B1_25_Forth + B1_25_Fifth + B1_25_Sixth
                B1_26_Total = B1_26_First + B1_26_Second + B1_26_Third + B1_26_Forth + B1_26_Fifth + B1_26_Sixth
                B1_27_Total = B1_27_First + B1_27_Second + B1_27_Third + B1_27_Forth + B1_27_Fifth + B1_27_Sixth
            End If

            ' The flag is cleared before Recalculated is raised, so handlers may call ReCalculate
            ' or setters that recalculate without being blocked. The Finally block clears it again
            ' for the failure path.
            IsBusyInCalculating = False
            ' Recalculated is raised only when the whole pass completed without an exception.
            RaiseEvent Recalculated(Me, New EventArgs)
        Catch ex As Exception
            ' On failure no Recalculated is raised, and rows assigned before the exception keep
            ' their new values. The message includes the stack trace only under an attached
            ' debugger.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Recalculate B1 ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Recalculate B1 " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Finally
            IsBusyInCalculating = False
            ' The pending flag is cleared before the replay so the request runs once.
            ' AdvaloremReCalculate re-sums both lists and then calls ReCalculate again, so the
            ' rows end up built from the new sums.
            If IsPendingAdvaloremCalculation Then
                IsPendingAdvaloremCalculation = False
                AdvaloremReCalculate()
            End If
        End Try
    End Sub

    ''' <summary>Fills Row with the B1.19 amounts of the periods in use and returns their sum.</summary>
    Function TotalServiceTaxPayable(ByVal Row As clsReturnRow) As Double
        Try
            ' Row is passed ByVal, so a row created here is not seen by the caller. Passing
            ' Nothing is allowed, but only the returned sum is of use then.
            If Row Is Nothing Then Row = New clsReturnRow
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                ' Half-yearly returns pass the two columns plus a zero to Reset; other period
                ' types pass all six. Example: B1_19 of 950 and 400 returns 1350.
                Row.Reset(B1_19_First, B1_19_Second, 0)
                Return B1_19_First + B1_19_Second
            Else
                Row.Reset(B1_19_First, B1_19_Second, B1_19_Third, B1_19_Fourth, B1_19_Fifth, B1_19_Sixth)
                Return B1_19_First + B1_19_Second + B1_19_Third + B1_19_Fourth + B1_19_Fifth + B1_19_Sixth
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("TotalServiceTaxPayable " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' This is reached only after an exception, so the result is 0 and Row may not have been
        ' reset.
        Return 0
    End Function

    ''' <summary>Fills Row with the B1.20 amounts of the periods in use and returns their sum.</summary>
    Function TotalEduCessTaxPayable(ByVal Row As clsReturnRow) As Double
        Try
            If Row Is Nothing Then Row = New clsReturnRow
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                ' The B1_20 figures are read as ReCalculate left them, after the B1_18 reduction
                ' and the clamp below 1. Example: 10 and 0 return 10.
                Row.Reset(B1_20_First, B1_20_Second, 0)
                Return B1_20_First + B1_20_Second
            Else
                Row.Reset(B1_20_First, B1_20_Second, B1_20_Third, B1_20_Fourth, B1_20_Fifth, B1_20_Sixth)
                Return B1_20_First + B1_20_Second + B1_20_Third + B1_20_Fourth + B1_20_Fifth + B1_20_Sixth
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("TotalEduCessTaxPayable " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' An exception yields 0; the message appears only under a debugger.
        Return 0
    End Function

    ''' <summary>Fills Row with the B1.21 amounts of the periods in use and returns their sum.</summary>
    Function TotalSHECessTaxPayable(ByVal Row As clsReturnRow) As Double
        Try
            If Row Is Nothing Then Row = New clsReturnRow
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                ' The same pattern is applied to the SHE cess row as last computed by ReCalculate.
                Row.Reset(B1_21_First, B1_21_Second, 0)
                Return B1_21_First + B1_21_Second
            Else
                Row.Reset(B1_21_First, B1_21_Second, B1_21_Third, B1_21_Fourth, B1_21_Fifth, B1_21_Sixth)
                Return B1_21_First + B1_21_Second + B1_21_Third + B1_21_Fourth + B1_21_Fifth + B1_21_Sixth
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("TotalSHECessTaxPayable " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' An exception yields 0.
        Return 0
    End Function

    ''' <summary>Fills Row with the B1.24 amounts of the periods in use and returns their sum.</summary>
    Function TotalSBCessPayable(ByVal Row As clsReturnRow) As Double
        Try
            If Row Is Nothing Then Row = New clsReturnRow
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                ' B1_24 already combines B1_SBCess and B1_23, so this total covers both the ad
                ' valorem and specific SB cess.
                Row.Reset(B1_24_First, B1_24_Second, 0)
                Return B1_24_First + B1_24_Second
            Else
                ' The fourth column is read from B1_24_Forth.
                Row.Reset(B1_24_First, B1_24_Second, B1_24_Third, B1_24_Forth, B1_24_Fifth, B1_24_Sixth)
                Return B1_24_First + B1_24_Second + B1_24_Third + B1_24_Forth + B1_24_Fifth + B1_24_Sixth
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("TotalSBCessPayable " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' An exception yields 0.
        Return 0
    End Function

    ''' <summary>Fills Row with the B1.27 amounts of the periods in use and returns their sum.</summary>
    Function TotalKrishiKalyanCessPayable(ByVal Row As clsReturnRow) As Double
        Try
            If Row Is Nothing Then Row = New clsReturnRow
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                ' B1_27 already combines B1_25 and B1_26. Example: 3 and 4 in the two half-year
                ' columns return 7.
                Row.Reset(B1_27_First, B1_27_Second, 0)
                Return B1_27_First + B1_27_Second
            Else
                ' The fourth column is read from B1_27_Forth.
                Row.Reset(B1_27_First, B1_27_Second, B1_27_Third, B1_27_Forth, B1_27_Fifth, B1_27_Sixth)
                Return B1_27_First + B1_27_Second + B1_27_Third + B1_27_Forth + B1_27_Fifth + B1_27_Sixth
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("TotalKrishiKalyanCessPayable " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' An exception yields 0.
        Return 0
    End Function

    ''' <summary>Ver3 rows of B1.13: JulJan, AugFeb and SepMar for monthly returns, else JulJan from the Second column; then the Total.</summary>
    Public Function getTotalDeductionAmount_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_TWO = Nothing
            ' Monthly returns give four entries: JulJan, AugFeb and SepMar from the Fourth, Fifth
            ' and Sixth columns, then Total. Any other period type gives two: JulJan from Second,
            ' then Total. Example for half-yearly: B1_13 of 100 and 200 give JulJan 200 and Total
            ' 300.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_TWO
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    ' With DurationSpecified True and DescriptionSpecified False, XmlSerializer's
                    ' Specified convention writes Duration and omits Description for this entry.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 writes the value with no decimal places.
                    .Value = B1_13_Fourth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_TWO
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_13_Fifth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_TWO
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_13_Sixth.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_TWO
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_13_Second.ToString("F0")
                End With
                tList.Add(t)
            End If
            ' The Total entry reverses the flags: Description is written and Duration is omitted.
            t = New ST3V3.T_GENERAL_DATA_TWO
            With t
                .DurationSpecified = False
                .Description = ST3V3.T_GENERAL_DATA_TWODescription.Total
                .DescriptionSpecified = True
                ' The Total is B1_13_Total as ReCalculate summed it, so for half-yearly returns it
                ' includes the First column, which is not listed itself.
                .Value = B1_13_Total.ToString("F0")
            End With
            tList.Add(t)
            Return tList.ToArray
        Catch ex As Exception
            ' On failure the entries built so far are returned, which may be none.
            MessageBox.Show("getTotalDeductionAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 rows of B1.14: JulJan, AugFeb and SepMar for monthly returns, else JulJan from the Second column; then the Total.</summary>
    Public Function getNetTaxableAmount_Ver3() As ST3V3.T_GENERAL_DATA_FIVE()
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_FIVE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_FIVE = Nothing
            ' This uses the same layout as the B1.13 rows, but over net taxable value. A negative
            ' B1_14 is written with its minus sign.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_14_Fourth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_14_Fifth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_14_Sixth.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_14_Second.ToString("F0")
                End With
                tList.Add(t)
            End If
            ' The total is B1_14_Total.
            t = New ST3V3.T_GENERAL_DATA_FIVE
            With t
                .DurationSpecified = False
                .Description = ST3V3.T_GENERAL_DATA_FIVEDescription.Total
                .DescriptionSpecified = True
                .Value = B1_14_Total.ToString("F0")
            End With
            tList.Add(t)
            Return tList.ToArray
        Catch ex As Exception
            ' A failure returns the entries added before it.
            MessageBox.Show("getNetTaxableAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 rows of B1.17: JulJan, AugFeb and SepMar for monthly returns, else JulJan from the Second column; then the Total.</summary>
    Public Function getTaxPayables_Ver3() As ST3V3.T_GENERAL_DATA_THREE()
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_THREE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_THREE = Nothing
            ' This uses the same layout over B1_17, either as last computed from the rate holders
            ' or as entered when AutoCalcSTPayable is off.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_17_Fourth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_17_Fifth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_17_Sixth.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_17_Second.ToString("F0")
                End With
                tList.Add(t)
            End If
            ' The total is B1_17_Total.
            t = New ST3V3.T_GENERAL_DATA_THREE
            With t
                .DurationSpecified = False
                .Description = ST3V3.T_GENERAL_DATA_THREEDescription.Total
                .DescriptionSpecified = True
                .Value = B1_17_Total.ToString("F0")
            End With
            tList.Add(t)
            Return tList.ToArray
        Catch ex As Exception
            ' A failure returns the partial array.
            MessageBox.Show("getTaxPayables_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 rows of B1.18: JulJan, AugFeb and SepMar for monthly returns, else JulJan from the Second column; then the Total.</summary>
    Public Function getRnDCessPayables_Ver3() As ST3V3.T_GENERAL_DATA_FIVE()
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_FIVE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_FIVE = Nothing
            ' This uses the same layout over B1_18, which is zero in every computed column for
            ' taxpayers who are not large.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Fourth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Fifth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Sixth.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_18_Second.ToString("F0")
                End With
                tList.Add(t)
            End If
            ' The total is B1_18_Total.
            t = New ST3V3.T_GENERAL_DATA_FIVE
            With t
                .DurationSpecified = False
                .Description = ST3V3.T_GENERAL_DATA_FIVEDescription.Total
                .DescriptionSpecified = True
                .Value = B1_18_Total.ToString("F0")
            End With
            tList.Add(t)
            Return tList.ToArray
        Catch ex As Exception
            ' A failure returns what was built.
            MessageBox.Show("getRnDCessPayables_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 rows of B1.19: JulJan, AugFeb and SepMar for monthly returns, else JulJan from the Second column; then the Total.</summary>
    Public Function getNetSTaxPayables_Ver3() As ST3V3.T_GENERAL_DATA_THREE()
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_THREE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_THREE = Nothing
            ' This uses the same layout over B1_19, the tax less R&D cess that ReCalculate derives
            ' on every pass.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_19_Fourth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_19_Fifth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_19_Sixth.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_19_Second.ToString("F0")
                End With
                tList.Add(t)
            End If
            ' The total is B1_19_Total.
            t = New ST3V3.T_GENERAL_DATA_THREE
            With t
                .DurationSpecified = False
                .Description = ST3V3.T_GENERAL_DATA_THREEDescription.Total
                .DescriptionSpecified = True
                .Value = B1_19_Total.ToString("F0")
            End With
            tList.Add(t)
            Return tList.ToArray
        Catch ex As Exception
            ' A failure returns what was built.
            MessageBox.Show("getNetSTaxPayables_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 rows of B1.20: JulJan, AugFeb and SepMar for monthly returns, else JulJan from the Second column; then the Total.</summary>
    Public Function getEduCessPayables_Ver3() As ST3V3.T_GENERAL_DATA_FIVE()
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_FIVE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_FIVE = Nothing
            ' This uses the same layout over B1_20 after the B1_18 reduction and the clamp below
            ' 1.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_20_Fourth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_20_Fifth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_20_Sixth.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_20_Second.ToString("F0")
                End With
                tList.Add(t)
            End If
            ' The total is B1_20_Total.
            t = New ST3V3.T_GENERAL_DATA_FIVE
            With t
                .DurationSpecified = False
                .Description = ST3V3.T_GENERAL_DATA_FIVEDescription.Total
                .DescriptionSpecified = True
                .Value = B1_20_Total.ToString("F0")
            End With
            tList.Add(t)
            Return tList.ToArray
        Catch ex As Exception
            ' A failure returns what was built.
            MessageBox.Show("getEduCessPayables_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 rows of B1.21: JulJan, AugFeb and SepMar for monthly returns, else JulJan from the Second column; then the Total.</summary>
    Public Function getSHECessPayables_Ver3() As ST3V3.T_GENERAL_DATA_FIVE()
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_FIVE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_FIVE = Nothing
            ' This uses the same layout over B1_21, the SHE cess row.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Fourth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Fifth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Sixth.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_21_Second.ToString("F0")
                End With
                tList.Add(t)
            End If
            ' The total is B1_21_Total.
            t = New ST3V3.T_GENERAL_DATA_FIVE
            With t
                .DurationSpecified = False
                .Description = ST3V3.T_GENERAL_DATA_FIVEDescription.Total
                .DescriptionSpecified = True
                .Value = B1_21_Total.ToString("F0")
            End With
            tList.Add(t)
            Return tList.ToArray
        Catch ex As Exception
            ' A failure returns what was built.
            MessageBox.Show("getSHECessPayables_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 break up: one entry per row of AdvaloremList, with its rates and the JulJan..SepMar (monthly) or JulJan values and Total.</summary>
    Public Function getStartwiseBreakUp_Ver3() As ST3V3.STADVLRMRATEWISEBREAKUP()
        Dim retList As New List(Of ST3V3.STADVLRMRATEWISEBREAKUP)
        Try
            ' Every row yields one entry, even if all its values are zero. A Nothing list throws
            ' and ends in the Catch with an empty array.
            For Each adv As clsAdvalorem In AdvaloremList
                Dim des As New ST3V3.STADVLRMRATEWISEBREAKUP
                Dim tList As New List(Of ST3V3.T_GENERAL_DATA_ONE)
                With des
                    ' The rate strings are copied from the row as they are; no rate is computed
                    ' here.
                    .Rate = adv.TaxRateString
                    .EduCess = adv.EducationCessRateString
                    .SecEduCess = adv.SHECessRateString
                    Dim Values As New List(Of Double)
                    Dim Durations As New List(Of ST3V3.T_GENERAL_DATA_ONEDuration)
                    ' Monthly returns list the Fourth to Sixth columns under JulJan, AugFeb and
                    ' SepMar; any other period type lists the Second column under JulJan.
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Values.AddRange({adv.ColumnFourth, adv.ColumnFifth, adv.ColumnSixth})
                        Durations.AddRange({ST3V3.T_GENERAL_DATA_ONEDuration.JulJan, ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb, ST3V3.T_GENERAL_DATA_ONEDuration.SepMar})
                    Else
                        Values.Add(adv.ColumnSecond)
                        Durations.Add(ST3V3.T_GENERAL_DATA_ONEDuration.JulJan)
                    End If
                    For I As Integer = 0 To Values.Count - 1
                        ' Values(I) and Durations(I) are paired by index. The two lists are filled
                        ' together above, so their lengths match.
                        tList.Add(New ST3V3.T_GENERAL_DATA_ONE With {.Duration = Durations(I), .DurationSpecified = True, .DescriptionSpecified = False, .Value = Values(I).ToString("F0")})
                    Next
                    ' The Total comes from the row's ColumnTotal, not from adding the entries
                    ' listed above it.
                    tList.Add(New ST3V3.T_GENERAL_DATA_ONE With {.DurationSpecified = False, .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .Value = adv.ColumnTotal.ToString("F0")})
                    .VALUE = tList.ToArray
                End With
                retList.Add(des)
            Next
            Return retList.ToArray
        Catch ex As Exception
            ' A failure returns the entries completed before it, and a row that failed midway is
            ' not included.
            MessageBox.Show("getStartwiseBreakUp_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return retList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 break up: one entry per row of SpecificList, with its rates and the JulJan..SepMar (monthly) or JulJan values and Total.</summary>
    Public Function getSpecificBreakUp_Ver3() As ST3V3.STSPECRATEWISEBREAKUP()
        Dim retList As New List(Of ST3V3.STSPECRATEWISEBREAKUP)
        Try
            ' One entry is produced per specific row, built exactly like the ad valorem break up.
            For Each spc As clsSpecific In SpecificList
                Dim des As New ST3V3.STSPECRATEWISEBREAKUP
                Dim tList As New List(Of ST3V3.T_GENERAL_DATA_ONE)
                With des
                    .Rate = spc.SpcTaxRateString
                    .EduCess = spc.SpcEduCessRateString
                    ' The SecEduCess field takes the row's SpcCHECessRateString.
                    .SecEduCess = spc.SpcCHECessRateString
                    Dim Values As New List(Of Double)
                    Dim Durations As New List(Of ST3V3.T_GENERAL_DATA_ONEDuration)
                    If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                        Values.AddRange({spc.ColumnFourth, spc.ColumnFifth, spc.ColumnSixth})
                        Durations.AddRange({ST3V3.T_GENERAL_DATA_ONEDuration.JulJan, ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb, ST3V3.T_GENERAL_DATA_ONEDuration.SepMar})
                    Else
                        Values.Add(spc.ColumnSecond)
                        Durations.Add(ST3V3.T_GENERAL_DATA_ONEDuration.JulJan)
                    End If
                    For I As Integer = 0 To Values.Count - 1
                        tList.Add(New ST3V3.T_GENERAL_DATA_ONE With {.Duration = Durations(I), .DurationSpecified = True, .DescriptionSpecified = False, .Value = Values(I).ToString("F0")})
                    Next
                    ' The Total is taken from the row's ColumnTotal.
                    tList.Add(New ST3V3.T_GENERAL_DATA_ONE With {.DurationSpecified = False, .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .Value = spc.ColumnTotal.ToString("F0")})
                    .VALUE = tList.ToArray
                End With
                retList.Add(des)
            Next
            Return retList.ToArray
        Catch ex As Exception
            ' A failure returns the entries completed before it.
            MessageBox.Show("getSpecificBreakUp_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return retList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 specification of the B1.12 claim: the text under JulJan, and for half-yearly returns the B1.12 total.</summary>
    Public Function getSpecification_Ver3() As ST3V3.T_GENERAL_DATA_SPEC()
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_SPEC)
        Try
            ' There is exactly one JulJan entry whatever the period type. A Nothing specification
            ' becomes an empty string, and surrounding spaces are trimmed.
            tList.Add(New ST3V3.T_GENERAL_DATA_SPEC With {.Duration = ST3V3.T_GENERAL_DATA_SPECDuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = If(B12_Specification, "").Trim})
            ' Only half-yearly returns add the Total entry with B1_12_Total, so monthly and any
            ' other period type return the text entry alone.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                tList.Add(New ST3V3.T_GENERAL_DATA_SPEC With {.DurationSpecified = False, .DescriptionSpecified = True, .Description = ST3V3.T_GENERAL_DATA_SPECDescription.Total, .Value = B1_12_Total.ToString("F0")})
            End If
            Return tList.ToArray
        Catch ex As Exception
            ' A failure returns the entries built so far.
            MessageBox.Show("getSpecification_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

End Class
