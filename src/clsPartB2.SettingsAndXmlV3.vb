Imports System.ComponentModel

Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

    ''' <summary>Name of the service this part belongs to; used in the validation messages.</summary>
    Public Property ServiceName() As String
        Get
            Return _ServiceName
        End Get
        Set(ByVal value As String)
            ' The equality check means re-assigning the same name raises no PropertyChanged, so
            ' bound controls are not refreshed when nothing changed.
            If _ServiceName <> value Then
                _ServiceName = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ServiceName"))
            End If
        End Set
    End Property

    ''' <summary>True when the assessee is liable as the receiver of this service (A10.2 Yes).</summary>
    Public Property IsReceiver() As Boolean
        Get
            Return m_IsPReceiver
        End Get
        Set(ByVal value As Boolean)
            ' Unlike ServiceName, this flag feeds the calculated rows, so a real change raises
            ' PropertyChanged and then recalculates the part.
            If m_IsPReceiver <> value Then
                m_IsPReceiver = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("IsReceiver"))
                ' Listeners see PropertyChanged before the rows are recomputed. While a
                ' ReCalculate is already running, IsBusyInCalculating skips the nested call, so
                ' the running pass has to pick up the new flag itself.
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
            If m_IsProviderPartialReverseCharge <> value Then
                m_IsProviderPartialReverseCharge = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("IsProviderPartialReverseCharge"))
                ' Same order as IsReceiver: the flag is stored and announced first, then
                ' ReCalculate runs unless a calculation is already in progress.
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
            ' Only PropertyChanged is raised here; no ReCalculate is started, so the new percent
            ' takes effect on the next recalculation triggered elsewhere. The Double comparison is
            ' exact, so 12.5 versus 12.500000001 counts as a change.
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
            ' As with the reverse charge percent, a change is stored and announced but does not
            ' start a recalculation by itself.
            If m_AbatementPercentage <> value Then
                m_AbatementPercentage = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AbatementPercentage"))
            End If
        End Set
    End Property

    ''' <summary>Callers set whether the assessee is not a large taxpayer; the class keeps the opposite, m_IsLargeTaxPayer.
    ''' A taxpayer who is not large has no R&amp;D cess row (B2.18).</summary>
    Public Property NotLargeTaxPayer() As Boolean
        Get
            ' The getter returns the negation of the stored field, so a large taxpayer
            ' (m_IsLargeTaxPayer = True) reads back as NotLargeTaxPayer = False.
            Return Not m_IsLargeTaxPayer
        End Get
        Set(ByVal value As Boolean)
            ' The incoming value is negated before the comparison. Setting True when
            ' m_IsLargeTaxPayer is already False compares False <> False, so nothing is raised or
            ' recalculated.
            If m_IsLargeTaxPayer <> (Not value) Then
                m_IsLargeTaxPayer = Not value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("NotLargeTaxPayer"))
                ' The event name is the public one, "NotLargeTaxPayer", not the field name, so
                ' bindings on this property refresh.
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
            ' This switch and AutoCalcAbatement only raise PropertyChanged. The AutoCalc...Payable
            ' switches below also call ReCalculate.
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
            ' Turning this on or off changes which rows ReCalculate overwrites, so a real change
            ' recalculates at once unless a calculation is already running.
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
            ' The same pattern as AutoCalcSTPayable: compare, store, announce, then recalculate
            ' outside a running calculation.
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
            ' The same compare, store, announce and recalculate sequence as the other
            ' AutoCalc...Payable switches.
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
            ' The same compare, store, announce and recalculate sequence as the other
            ' AutoCalc...Payable switches.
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
            ' The same compare, store, announce and recalculate sequence as the other
            ' AutoCalc...Payable switches.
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
            ' Only announces the change; any effect on figures appears at the next recalculation
            ' started by another member.
            If m_UseAdvaloremPercentInReverseChargeCalculation <> value Then
                m_UseAdvaloremPercentInReverseChargeCalculation = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("UseAdvaloremPercentInReverseChargeCalculation"))
            End If
        End Set
    End Property

    ''' <summary>Rows of the ad valorem rate grid (B2.15).</summary>
    Public Property AdvaloremList() As System.ComponentModel.BindingList(Of clsAdvalorem)
        Get
            Return m_AdvaloremList
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsAdvalorem))
            ' There is no equality guard, so every assignment raises PropertyChanged. Because the
            ' Handles clause below needs m_AdvaloremList to be WithEvents, assigning a new list
            ' moves the ListChanged handler to it, and assigning Nothing detaches it. The sums are
            ' not rebuilt until a list event or another recalculation occurs.
            m_AdvaloremList = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AdvaloremList"))
        End Set
    End Property

    ''' <summary>Rows of the specific rate grid (B2.16).</summary>
    Public Property SpecificList() As System.ComponentModel.BindingList(Of clsSpecific)
        Get
            Return m_SpecificList
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsSpecific))
            ' The same WithEvents behaviour as AdvaloremList: the ListChanged handler follows
            ' whichever list is assigned. No recalculation is started here.
            m_SpecificList = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("SpecificList"))
        End Set
    End Property

    ''' <summary>Per-period sums of the ad valorem rows: values, tax and cess amounts (see AdvaloremReCalculate).</summary>
    Public ReadOnly Property AdvaloremValueHolder() As clsAdvaloremValueHolder
        Get
            ' The holder is created lazily on first read, so callers and AdvaloremReCalculate
            ' never get Nothing from this property.
            If m_AdvaloremCalculator Is Nothing Then m_AdvaloremCalculator = New clsAdvaloremValueHolder
            Return m_AdvaloremCalculator
        End Get
    End Property

    ''' <summary>Per-period sums of the specific rate rows.</summary>
    Public ReadOnly Property SpecificValueHolder() As clsSpecificRateValueHolder
        Get
            ' The same lazy creation as AdvaloremValueHolder. It is created empty, and its totals
            ' are filled only by AdvaloremReCalculate.
            If m_SpecificRateValueHolder Is Nothing Then m_SpecificRateValueHolder = New clsSpecificRateValueHolder
            Return m_SpecificRateValueHolder
        End Get
    End Property

    ''' <summary>
    ''' Any add, remove, reset or item change reported by the ad valorem list rebuilds both holders
    ''' and then recalculates the part.
    ''' </summary>
    Private Sub m_AdvaloremList_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_AdvaloremList.ListChanged
        AdvaloremReCalculate()
    End Sub

    ''' <summary>
    ''' A change in the specific rate list also goes through AdvaloremReCalculate, because that one
    ''' method sums both lists.
    ''' </summary>
    Private Sub m_SpecificList_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_SpecificList.ListChanged
        AdvaloremReCalculate()
    End Sub

    ''' <summary>
    ''' Sums the rate rows per period into AdvaloremValueHolder and SpecificValueHolder (value, tax, cesses),
    ''' then recalculates the part. While ReCalculate runs the request is kept pending and done at its end.
    ''' </summary>
    Friend Sub AdvaloremReCalculate()
        ' This is a re-entry guard. A ListChanged raised while the sums are being rebuilt returns
        ' at once instead of starting a second nested pass.
        If IsBusyAdvaloremCalculation Then Exit Sub
        ' The request is not lost: the pending flag records it so it can be run once the current
        ' calculation finishes.
        If IsBusyInCalculating Then
            IsPendingAdvaloremCalculation = True
            Exit Sub
        End If
        ' The flag is set before the Try, so the Finally below always clears it, even when summing
        ' throws.
        IsBusyAdvaloremCalculation = True
        Try
            ' Each array has six slots, 0 to 5, one per period column First to Sixth, and each
            ' starts at 0. An empty or missing list therefore writes zeros into every holder
            ' total.
            Dim Amt(5), Tax(5), Edu(5), SHE(5), SBC(5), KKC(5) As Double
            ' With no list assigned, the loop is skipped and the zero sums are still copied into
            ' the holder, clearing earlier totals.
            If AdvaloremList IsNot Nothing Then
                For Each adv As clsAdvalorem In AdvaloremList
                    ' Each row adds its column into the matching slot. For example, two rows with
                    ' ColumnFirst 1000 and 500 give Amt(0) = 1500, and their TaxPayableFirst
                    ' values 10 and 5 give Tax(0) = 15.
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
                ' The sums are written through the property, so the holder exists even on the
                ' first run. Each period's six totals land in the fields of the same ordinal
                ' (First to Sixth).
                .AmountFirst = Amt(0) : .STPaybleFirst = Tax(0) : .EdCessRateFirst = Edu(0) : .SHECRateFirst = SHE(0) : .SBCRateFirst = SBC(0) : .KrishiKalyanRateFirst = KKC(0)
                .AmountSecond = Amt(1) : .STPaybleSecond = Tax(1) : .EdCessRateSecond = Edu(1) : .SHECRateSecond = SHE(1) : .SBCRateSecond = SBC(1) : .KrishiKalyanRateSecond = KKC(1)
                .AmountThird = Amt(2) : .STPaybleThird = Tax(2) : .EdCessRateThird = Edu(2) : .SHECRateThird = SHE(2) : .SBCRateThird = SBC(2) : .KrishiKalyanRateThird = KKC(2)
                .AmountFourth = Amt(3) : .STPaybleFourth = Tax(3) : .EdCessRateFourth = Edu(3) : .SHECRateFourth = SHE(3) : .SBCRateFourth = SBC(3) : .KrishiKalyanRateFourth = KKC(3)
                .AmountFifth = Amt(4) : .STPaybleFifth = Tax(4) : .EdCessRateFifth = Edu(4) : .SHECRateFifth = SHE(4) : .SBCRateFifth = SBC(4) : .KrishiKalyanRateFifth = KKC(4)
                .AmountSixth = Amt(5) : .STPaybleSixth = Tax(5) : .EdCessRateSixth = Edu(5) : .SHECRateSixth = SHE(5) : .SBCRateSixth = SBC(5) : .KrishiKalyanRateSixth = KKC(5)
            End With

            ' These are separate arrays for the specific rate rows. No unit sum is kept for them,
            ' only tax and the four cess amounts per period.
            Dim SpTax(5), SpEdu(5), SpSHE(5), SpSBC(5), SpKKC(5) As Double
            ' A missing specific list leaves every SpecificValueHolder total at zero, the same way
            ' as the ad valorem list.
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
                ' Period 0 maps to the First fields, and so on up to Sixth. The order must stay
                ' aligned with the array index used in the summing loop above.
                .SpecificTotalFirst = SpTax(0) : .EdCessAmountFirst = SpEdu(0) : .SHECAmountFirst = SpSHE(0) : .SBCessAmountFirst = SpSBC(0) : .KrishiKalyanCessAmountFirst = SpKKC(0)
                .SpecificTotalSecond = SpTax(1) : .EdCessAmountSecond = SpEdu(1) : .SHECAmountSecond = SpSHE(1) : .SBCessAmountSecond = SpSBC(1) : .KrishiKalyanCessAmountSecond = SpKKC(1)
                .SpecificTotalThird = SpTax(2) : .EdCessAmountThird = SpEdu(2) : .SHECAmountThird = SpSHE(2) : .SBCessAmountThird = SpSBC(2) : .KrishiKalyanCessAmountThird = SpKKC(2)
                .SpecificTotalFourth = SpTax(3) : .EdCessAmountFourth = SpEdu(3) : .SHECAmountFourth = SpSHE(3) : .SBCessAmountFourth = SpSBC(3) : .KrishiKalyanCessAmountFourth = SpKKC(3)
                .SpecificTotalFifth = SpTax(4) : .EdCessAmountFifth = SpEdu(4) : .SHECAmountFifth = SpSHE(4) : .SBCessAmountFifth = SpSBC(4) : .KrishiKalyanCessAmountFifth = SpKKC(4)
                .SpecificTotalSixth = SpTax(5) : .EdCessAmountSixth = SpEdu(5) : .SHECAmountSixth = SpSHE(5) : .SBCessAmountSixth = SpSBC(5) : .KrishiKalyanCessAmountSixth = SpKKC(5)
            End With
        Catch ex As Exception
            ' A failure is reported to the user, and the holders keep whatever totals were
            ' assigned before the exception.
            MessageBox.Show("B2 AdvaloremReCalculate " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' The busy flag is cleared before ReCalculate runs, so list changes caused by that
            ' ReCalculate reach the IsBusyInCalculating path instead of being dropped by the first
            ' guard.
            IsBusyAdvaloremCalculation = False
        End Try
        ' This sits outside the Try, so the part is recalculated even when summing failed.
        ReCalculate()
    End Sub

    ''' <summary>
    ''' With a single ad valorem row, that row takes the net taxable value (B2.14) of each period, so the
    ''' rate-wise break up (B2.15) matches it.
    ''' </summary>
    Private Sub AutofillAdvalorem()
        Try
            ' The autofill applies only when the list holds exactly one row. With zero rows or
            ' with several rows the grid is left alone, because no single row can take the whole
            ' value.
            If AdvaloremList IsNot Nothing AndAlso AdvaloremList.Count = 1 Then
                ' All six columns are overwritten with the B2_14 values, including any amount the
                ' user typed into that row earlier.
                With AdvaloremList(0)
                    .ColumnFirst = B2_14_First
                    .ColumnSecond = B2_14_Second
                    .ColumnThird = B2_14_Third
                    .ColumnFourth = B2_14_Fourth
                    .ColumnFifth = B2_14_Fifth
                    .ColumnSixth = B2_14_Sixth
                End With
            End If
        Catch ex As Exception
            MessageBox.Show("B2 AutofillAdvalorem " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' HTML explanation of the tax worked out from the ad valorem and specific rate rows, period by period.
    ''' </summary>
    Public Function getHtmlExplanation() As String
        ' The builder is created outside the Try, so the function returns whatever was appended
        ' before a failure. A failure while building rows yields an empty string, because the
        ' heading is appended only after both row lists are complete.
        Dim sb As New System.Text.StringBuilder
        Try
            ' Cols maps loop index 0 to 5 onto the enmRetCol values, so Me(Cols(I)) reads this
            ' class's default property for that column.
            Dim Cols() As enmRetCol = {enmRetCol.First, enmRetCol.Second, enmRetCol.Third, enmRetCol.Fourth, enmRetCol.Fifth, enmRetCol.Sixth}
            ' Half-yearly returns show only the first two periods. Every other period type shows
            ' all six.
            Dim nCols As Integer = If(ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly, 2, 6)
            Dim AdvRows As New List(Of String)
            ' If AdvaloremList is Nothing, this For Each throws, and control goes to the Catch
            ' with nothing appended.
            For Each adv As clsAdvalorem In AdvaloremList
                Dim Amt() As Double = {adv.ColumnFirst, adv.ColumnSecond, adv.ColumnThird, adv.ColumnFourth, adv.ColumnFifth, adv.ColumnSixth}
                Dim Tax() As Double = {adv.TaxPayableFirst, adv.TaxPayableSecond, adv.TaxPayableThird, adv.TaxPayableFourth, adv.TaxPayableFifth, adv.TaxPayableSixth}
                Dim Edu() As Double = {adv.EduCessPayableFirst, adv.EduCessPayableSecond, adv.EduCessPayableThird, adv.EduCessPayableFourth, adv.EduCessPayableFifth, adv.EduCessPayableSixth}
                Dim SHE() As Double = {adv.SHECessPayableFirst, adv.SHECessPayableSecond, adv.SHECessPayableThird, adv.SHECessPayableFourth, adv.SHECessPayableFifth, adv.SHECessPayableSixth}
                For I As Integer = 0 To nCols - 1
                    ' An amount of 1234.5 prints as 1,234.50 with the current culture's
                    ' separators. The tax, education cess and SHE cess print with four decimals.
                    ' The rate text is inserted as clsAdvalorem returns it, followed by a percent
                    ' sign.
                    AdvRows.Add(String.Format("<tr><td>{0}</td><td>{1:N2}&times;{2}% = {3:N4}</td><td>{4:N4}</td><td>{5:N4}</td></tr>", Me(Cols(I)), Amt(I), adv.TaxRateString, Tax(I), Edu(I), SHE(I)))
                Next
            Next
            ' Specific rate rows are formatted separately, because their first figure is a unit
            ' count multiplied by a rate rather than an amount times a percent.
            Dim SpcRows As New List(Of String)
            For Each spc As clsSpecific In SpecificList
                Dim Units() As Double = {spc.ColumnFirst, spc.ColumnSecond, spc.ColumnThird, spc.ColumnFourth, spc.ColumnFifth, spc.ColumnSixth}
                Dim Tax() As Double = {spc.TaxPayableFirst, spc.TaxPayableSecond, spc.TaxPayableThird, spc.TaxPayableFourth, spc.TaxPayableFifth, spc.TaxPayableSixth}
                Dim Edu() As Double = {spc.EduCessPayableFirst, spc.EduCessPayableSecond, spc.EduCessPayableThird, spc.EduCessPayableFourth, spc.EduCessPayableFifth, spc.EduCessPayableSixth}
                Dim SHE() As Double = {spc.SHECessPayableFirst, spc.SHECessPayableSecond, spc.SHECessPayableThird, spc.SHECessPayableFourth, spc.SHECessPayableFifth, spc.SHECessPayableSixth}
                For I As Integer = 0 To nCols - 1
                    ' Unlike the ad valorem row, no percent sign follows the rate. The "units ×
                    ' rate = tax" line uses SpcTaxRateString as given.
                    SpcRows.Add(String.Format("<tr><td>{0}</td><td>{1:N2}&times;{2} = {3:N4}</td><td>{4:N4}</td><td>{5:N4}</td></tr>", Me(Cols(I)), Units(I), spc.SpcTaxRateString, Tax(I), Edu(I), SHE(I)))
                Next
            Next
            ' ServiceName is HTML-encoded, and Nothing becomes an empty string, so a name
            ' containing "<" or "&" cannot break the markup.
            sb.AppendFormat("<h2>{0}</h2>", System.Net.WebUtility.HtmlEncode(If(ServiceName, "")))
            ' The row strings are handed to the holders, which wrap them together with their own
            ' totals. The holders' totals come from the last AdvaloremReCalculate, not from the
            ' rows just read.
            sb.Append(AdvaloremValueHolder.getHtmExplanation(AdvRows))
            sb.Append(SpecificValueHolder.getHtmExplanation(SpcRows))
        Catch ex As Exception
            ' The message appears only under a debugger. In normal runs the error is silent and
            ' the partial text is returned.
            If Debugger.IsAttached Then
                MessageBox.Show("Src: B2 getHtmlExplanation" & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        Return sb.ToString
    End Function

    ''' <summary>Fills Row with the B2.19 amounts of the periods in use and returns their sum.</summary>
    Function TotalServiceTaxPayable(ByVal Row As clsReturnRow) As Double
        Try
            ' Row is passed ByVal, so a row created here stays local. A caller passing Nothing
            ' gets only the returned sum, not the filled row.
            If Row Is Nothing Then Row = New clsReturnRow
            ' A half-yearly return uses just the First and Second columns. Any value in Third to
            ' Sixth is ignored in both the row and the sum.
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                ' The third argument 0 goes to Reset in place of a third period value.
                Row.Reset(B2_19_First, B2_19_Second, 0)
                ' For example, B2_19_First = 100 and B2_19_Second = 50 return 150.
                Return B2_19_First + B2_19_Second
            Else
                ' Every other period type passes all six columns in order, and the return value is
                ' their plain sum.
                Row.Reset(B2_19_First, B2_19_Second, B2_19_Third, B2_19_Fourth, B2_19_Fifth, B2_19_Sixth)
                Return B2_19_First + B2_19_Second + B2_19_Third + B2_19_Fourth + B2_19_Fifth + B2_19_Sixth
            End If
        Catch ex As Exception
            ' On failure the message is shown only under a debugger, and the function falls
            ' through to return 0.
            If Debugger.IsAttached Then MessageBox.Show("TotalServiceTaxPayable " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' This line is reached only after an exception, because both branches return earlier.
        Return 0
    End Function

    ''' <summary>Fills Row with the B2.20 amounts of the periods in use and returns their sum.</summary>
    Function TotalEduCessTaxPayable(ByVal Row As clsReturnRow) As Double
        Try
            ' The same ByVal rule as TotalServiceTaxPayable: a replacement row made here is not
            ' visible to the caller.
            If Row Is Nothing Then Row = New clsReturnRow
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                ' Half-yearly uses the first two education cess columns plus a trailing 0, exactly
                ' as the service tax total does.
                Row.Reset(B2_20_First, B2_20_Second, 0)
                Return B2_20_First + B2_20_Second
            Else
                Row.Reset(B2_20_First, B2_20_Second, B2_20_Third, B2_20_Fourth, B2_20_Fifth, B2_20_Sixth)
                Return B2_20_First + B2_20_Second + B2_20_Third + B2_20_Fourth + B2_20_Fifth + B2_20_Sixth
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("TotalEduCessTaxPayable " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return 0
    End Function

    ''' <summary>Ver3 rows of B2.17: JulJan, AugFeb and SepMar for monthly returns, else JulJan from the Second column; then the Total.</summary>
    Public Function getTaxPayables_Ver3() As ST3V3.T_GENERAL_DATA_THREE()
        ' The list is created outside the Try, so the Catch can still return the entries added
        ' before a failure.
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_THREE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_THREE = Nothing
            ' Monthly returns report the last three columns, Fourth, Fifth and Sixth, under
            ' JulJan, AugFeb and SepMar. Any other period type reports only the Second column, as
            ' JulJan.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    ' The two *Specified flags follow the XmlSerializer convention that decides
                    ' whether an optional member is written. Period entries carry a Duration and
                    ' no Description.
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" rounds to a whole number with no group separator: 1234.4 becomes "1234"
                    ' and 1234.6 becomes "1235".
                    .Value = B2_17_Fourth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Fifth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Sixth.ToString("F0")
                End With
                tList.Add(t)
            Else
                ' A non-monthly return yields one period entry plus the Total, so the array has
                ' two entries. A monthly return has four.
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_17_Second.ToString("F0")
                End With
                tList.Add(t)
            End If
            ' The Total entry is the reverse of the period entries: Description is written and
            ' Duration is suppressed. Its value is the stored B2_17_Total, not a sum of the
            ' entries above.
            t = New ST3V3.T_GENERAL_DATA_THREE
            With t
                .DurationSpecified = False
                .Description = ST3V3.T_GENERAL_DATA_THREEDescription.Total
                .DescriptionSpecified = True
                .Value = B2_17_Total.ToString("F0")
            End With
            tList.Add(t)
            ' The Total entry is always last in the array.
            Return tList.ToArray
        Catch ex As Exception
            ' Unlike the Total... functions, this message is shown even without a debugger. The
            ' partial array is still returned, so the caller cannot tell it apart from a complete
            ' one.
            MessageBox.Show("getTaxPayables_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 rows of B2.18: JulJan, AugFeb and SepMar for monthly returns, else JulJan from the Second column; then the Total.</summary>
    Public Function getRnDCessPayables_Ver3() As ST3V3.T_GENERAL_DATA_FIVE()
        ' This builds the same layout as getTaxPayables_Ver3, but uses T_GENERAL_DATA_FIVE entries
        ' and the B2_18 values.
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_FIVE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_FIVE = Nothing
            ' A monthly return gives three period entries from the Fourth to Sixth columns. Any
            ' other period type gives one entry from Second.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Fourth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Fifth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Sixth.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_18_Second.ToString("F0")
                End With
                tList.Add(t)
            End If
            ' The Total comes from B2_18_Total and is appended after the period entries, with only
            ' its Description flagged as present.
            t = New ST3V3.T_GENERAL_DATA_FIVE
            With t
                .DurationSpecified = False
                .Description = ST3V3.T_GENERAL_DATA_FIVEDescription.Total
                .DescriptionSpecified = True
                .Value = B2_18_Total.ToString("F0")
            End With
            tList.Add(t)
            Return tList.ToArray
        Catch ex As Exception
            ' A failure shows a message and returns the entries built so far.
            MessageBox.Show("getRnDCessPayables_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 rows of B2.19: JulJan, AugFeb and SepMar for monthly returns, else JulJan from the Second column; then the Total.</summary>
    Public Function getNetSTaxPayables_Ver3() As ST3V3.T_GENERAL_DATA_THREE()
        ' This uses the same T_GENERAL_DATA_THREE layout as B2.17, filled from the B2_19 columns
        ' and B2_19_Total.
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_THREE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_THREE = Nothing
            ' Monthly uses the Fourth, Fifth and Sixth columns. Other period types use Second
            ' alone.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Fourth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Fifth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Sixth.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_THREE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Second.ToString("F0")
                End With
                tList.Add(t)
            End If
            t = New ST3V3.T_GENERAL_DATA_THREE
            With t
                .DurationSpecified = False
                .Description = ST3V3.T_GENERAL_DATA_THREEDescription.Total
                .DescriptionSpecified = True
                .Value = B2_19_Total.ToString("F0")
            End With
            tList.Add(t)
            Return tList.ToArray
        Catch ex As Exception
            ' A partial list survives a failure here as well, after the message is shown.
            MessageBox.Show("getNetSTaxPayables_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 rows of B2.20: JulJan, AugFeb and SepMar for monthly returns, else JulJan from the Second column; then the Total.</summary>
    Public Function getEduCessPayables_Ver3() As ST3V3.T_GENERAL_DATA_FIVE()
        ' This uses the FIVE entry type, the same as the R&D cess list, filled from the B2_20
        ' education cess columns.
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_FIVE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_FIVE = Nothing
            ' The monthly and non-monthly column selection is the same as in the other Ver3 lists.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Fourth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Fifth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Sixth.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Second.ToString("F0")
                End With
                tList.Add(t)
            End If
            t = New ST3V3.T_GENERAL_DATA_FIVE
            With t
                .DurationSpecified = False
                .Description = ST3V3.T_GENERAL_DATA_FIVEDescription.Total
                .DescriptionSpecified = True
                .Value = B2_20_Total.ToString("F0")
            End With
            tList.Add(t)
            Return tList.ToArray
        Catch ex As Exception
            ' A failure shows a message and returns the entries built so far.
            MessageBox.Show("getEduCessPayables_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 rows of B2.21: JulJan, AugFeb and SepMar for monthly returns, else JulJan from the Second column; then the Total.</summary>
    Public Function getSHECessPayables_Ver3() As ST3V3.T_GENERAL_DATA_FIVE()
        ' This uses the FIVE entry type with the B2_21 columns. The month mapping and the trailing
        ' Total are the same as in the lists above.
        Dim tList As New List(Of ST3V3.T_GENERAL_DATA_FIVE)
        Try
            Dim t As ST3V3.T_GENERAL_DATA_FIVE = Nothing
            ' Monthly uses the Fourth, Fifth and Sixth columns. Other period types use Second
            ' alone.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Fourth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Fifth.ToString("F0")
                End With
                tList.Add(t)
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Sixth.ToString("F0")
                End With
                tList.Add(t)
            Else
                t = New ST3V3.T_GENERAL_DATA_FIVE
                With t
                    .Duration = ST3V3.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Second.ToString("F0")
                End With
                tList.Add(t)
            End If
            t = New ST3V3.T_GENERAL_DATA_FIVE
            With t
                .DurationSpecified = False
                .Description = ST3V3.T_GENERAL_DATA_FIVEDescription.Total
                .DescriptionSpecified = True
                .Value = B2_21_Total.ToString("F0")
            End With
            tList.Add(t)
            Return tList.ToArray
        Catch ex As Exception
            ' A failure shows a message and returns the entries built so far.
            MessageBox.Show("getSHECessPayables_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return tList.ToArray
        End Try
    End Function

    ''' <summary>Ver3 break up: one entry per row of SpecificList, with its rates and the JulJan..SepMar (monthly) or JulJan values and Total.</summary>
    Public Function getSpecificBreakUp_Ver3() As ST3V3.STSPECRATEWISEBREAKUP()
        ' There is one STSPECRATEWISEBREAKUP per specific row, in list order. An empty list gives
        ' an empty array, and a Nothing list ends in the Catch and also gives an empty array.
        Dim retList As New List(Of ST3V3.STSPECRATEWISEBREAKUP)
        Try
            ' Only the specific rate rows are exported here; ad valorem rows are not read by this
            ' method.
            For Each spc As clsSpecific In SpecificList
                Dim des As New ST3V3.STSPECRATEWISEBREAKUP
                Dim tList As New List(Of ST3V3.T_GENERAL_DATA_ONE)
                With des
                    ' The rates are copied as the strings clsSpecific returns, with no
                    ' reformatting.
                    .Rate = spc.SpcTaxRateString
                    .EduCess = spc.SpcEduCessRateString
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
                        ' Each period value is rounded by "F0". A column of 12.6 units is exported
                        ' as "13".
                        tList.Add(New ST3V3.T_GENERAL_DATA_ONE With {.Duration = Durations(I), .DurationSpecified = True, .DescriptionSpecified = False, .Value = Values(I).ToString("F0")})
                    Next
                    ' The Total comes from the row's own ColumnTotal. It is not added up from the
                    ' values exported just above, so in a non-monthly return it need not equal the
                    ' single JulJan value.
                    tList.Add(New ST3V3.T_GENERAL_DATA_ONE With {.DurationSpecified = False, .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total, .DescriptionSpecified = True, .Value = spc.ColumnTotal.ToString("F0")})
                    ' The entry array is assigned only after the Total is added, so every exported
                    ' row ends with its Total.
                    .VALUE = tList.ToArray
                End With
                retList.Add(des)
            Next
            ' Rows appear in the same order as in SpecificList.
            Return retList.ToArray
        Catch ex As Exception
            ' A failure partway returns the rows finished before the error. The row being built
            ' when it failed is dropped, because it is added to retList only after its values are
            ' set.
            MessageBox.Show("getSpecificBreakUp_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return retList.ToArray
        End Try
    End Function

End Class
