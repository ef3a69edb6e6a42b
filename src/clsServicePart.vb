#Region "Imports"
Imports System.ComponentModel
#End Region

Partial Public Class clsServicePart

    Public Const Yes = "Yes"
    Public Const No = "No"

    ''' <summary>
    ''' Holds the A10.5 text exactly as assigned. The A10_5 property that guards it sits in the A10
    ''' region. TryFillProviderReversePercentInExcemptionNotSlnos reads this field directly, not
    ''' through the property.
    ''' </summary>
    Private _A10_5 As String
    ''' <summary>
    ''' Holds the A10.6 text exactly as assigned, which can carry a bracketed comment taken from
    ''' A10_6List. Each place in this file that needs a number from it cuts the text at the first
    ''' "[" before converting.
    ''' </summary>
    Private _A10_6 As String

    ''' <summary>
    ''' To be invoked after reading ReverseChargesTables tables
    ''' </summary>
    Friend Function UpdateA10_6List() As Boolean
        ' Adds one entry to A10_6List for each receiver row of this service. Entries already in
        ' the list are kept, and duplicates are skipped, so calling this again only adds new
        ' values. Returns False after showing the message if anything throws.
        Try
            ' The filter is set on the DefaultView of the shared Receiver table, so it stays on
            ' that view after this method returns. Other code that uses the same view sees only
            ' this service's rows. If the DataSet or its Receiver table is missing, the exception
            ' is caught below and False is returned.
            Dim dv = _ReverseChargesTables.Tables("Receiver").DefaultView
            ' ServiceID is put into the filter without quotes, so the filter compares it as a
            ' number. Rows for other services are hidden, and ToTable copies only the visible
            ' rows.
            dv.RowFilter = String.Format("ServiceID={0}", ServiceID)

            ' ToTable builds a separate table from the visible rows, so later changes to the
            ' filter do not affect the loop. When the filter matches no row, A10_6List is left
            ' unchanged.
            For Each r As DataRow In dv.ToTable.Rows
                With A10_6List
                    ' Val reads the leading number and gives 0 for empty or non-numeric text, and
                    ' "F0" writes it without decimals. For example, ReverseCharge 50 with Comment
                    ' "x" gives "50 [x]".
                    Dim Line As String = Val(r("ReverseCharge")).ToString("F0")
                    ' A Comment made only of spaces counts as empty, so no brackets are added for
                    ' it. Otherwise the trimmed comment goes between the brackets, with one space
                    ' before the opening bracket.
                    If Not Trim(r("Comment")) = "" Then
                        Line &= String.Format(" [{0}]", r("Comment").ToString.Trim)
                    End If
                    ' Only a bare "0" is skipped. A zero with a comment, such as "0 [x]", is still
                    ' added.
                    If Line = "0" OrElse (.Contains(Line)) Then
                    Else
                        ' Entries are appended in the order of the filtered rows. Nothing here
                        ' sorts or clears the list, so earlier entries keep their positions.
                        .Add(Line)
                    End If
                End With
            Next
            ' True also when the filter matches no row and nothing was added.
            Return True
        Catch ex As Exception
            MessageBox.Show("04021228A " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' ReceiverCalculator is used in this setter without a null check, so it must be set before
    ''' A10_6 is given a different value. An assignment of the same value skips the calculator
    ''' entirely.
    ''' </summary>
    Public Property A10_6() As String
        Get
            Return _A10_6
        End Get
        Set(ByVal value As String)
            ' VB compares Nothing and "" as equal, so changing between them raises no event and
            ' leaves the calculator as it is.
            If Not _A10_6 = value Then
                _A10_6 = value
                ' The event goes out before the calculator gets the new percent, so a handler of
                ' this event still sees the old percent in ReceiverCalculator.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A10_6"))
                Dim S As String = If(_A10_6, "")
                ' Drops the bracketed comment that UpdateA10_6List appends, so "50 [x]" becomes
                ' "50" and the receiver calculator gets 50. Any text that is not numeric, or
                ' Nothing, gives 0.
                If S.Contains("[") Then
                    S = S.Substring(0, S.IndexOf("[")).Trim
                End If
                ' This check and conversion do the same as ReversePercent, so the receiver
                ' calculator and the exemption rows get the same number for the same text. For
                ' example, "abc" gives 0 to both.
                If IsNumeric(S) Then
                    ReceiverCalculator.ProviderReverseChargePercentage = Val(S)
                Else
                    ReceiverCalculator.ProviderReverseChargePercentage = 0
                End If
            End If
            ' Runs on every assignment, even when the value did not change, so the exemption rows
            ' are refilled each time.
            TryFillReceiverReversePercentInExcemptionNotSlnos()
        End Set
    End Property


    Private _A11_1 As String

    ''' <summary>
    ''' Set from the A11.1 answer. There is no equality check, so every assignment raises
    ''' PropertyChanged and sets A11_1ListEnabled again, which in turn pushes the flag to both
    ''' calculators.
    ''' </summary>
    Public Property A11_1() As String
        Get
            Return _A11_1
        End Get
        Set(ByVal value As String)
            _A11_1 = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A11_1"))
            ' Only the exact text "Yes" turns the list on. "No", empty, Nothing or any other text
            ' turns it off.
            Select Case _A11_1
                Case "No"
                    A11_1ListEnabled = False
                Case "Yes"
                    A11_1ListEnabled = True
                Case Else
                    A11_1ListEnabled = False
            End Select
        End Set
    End Property

    Private _A11_1ListEnabled As Boolean

    ''' <summary>
    ''' Of the three list flags, only this one is passed on to the calculators. A12_1ListEnabled and
    ''' A13_1ListEnabled only store and announce their value.
    ''' </summary>
    Public Property A11_1ListEnabled() As Boolean
        Get
            Return _A11_1ListEnabled
        End Get
        Set(ByVal value As Boolean)
            _A11_1ListEnabled = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A11_1ListEnabled"))
            ' The calculators get the inverse of the list flag. The null checks let this run
            ' before the calculators are assigned, and later assignments do not pick up the flag.
            If ProviderCalculator IsNot Nothing Then
                ' Example: A11_1 set to "Yes" makes the flag True and NotLargeTaxPayer False on
                ' both calculators, while "No" or Nothing makes NotLargeTaxPayer True.
                ProviderCalculator.NotLargeTaxPayer = Not _A11_1ListEnabled
            End If
            If ReceiverCalculator IsNot Nothing Then
                ReceiverCalculator.NotLargeTaxPayer = Not _A11_1ListEnabled
            End If
        End Set
    End Property

    ''' <summary>
    ''' Drops every exemption row when A11.1 is not Yes, so rows entered while it was Yes do not
    ''' remain. With the flag on, the list is left as it is and True is returned. The flag is read
    ''' as last set, so A11_1 must be assigned before this runs.
    ''' </summary>
    Friend Function RemoveExcemptionNotSlnosIfUnwanted() As Boolean
        Try
            ' If the list is Nothing, reading Count throws and the method returns False.
            If _A11_1ListEnabled = False Then
                ' Removes from the end so the indices still to be visited stay valid. Each
                ' RemoveAt raises a ListChanged event on the BindingList.
                For I As Integer = _ExcemptionGridBindingList.Count - 1 To 0 Step -1
                    ExcemptionGridBindingList.RemoveAt(I)
                Next
            End If
            Return True
        Catch ex As Exception
            ' Outside the debugger a failure is silent, and only the False return reports it.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("RemoveExcemptionNotSlnosIfUnwanted : " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class react to this list's events. Assigning a new
    ''' list through the property moves those handlers from the old list to the new one.
    ''' </summary>
    Private WithEvents _ExcemptionGridBindingList As System.ComponentModel.BindingList(Of clsNotificationSerialNoRow)
    ''' <summary>
    ''' Setting a new list raises PropertyChanged but gives its rows no percents. Rows get the A10.5
    ''' and A10.6 percents only when A10_5 or A10_6 is assigned or the two fill methods below run.
    ''' </summary>
    Public Property ExcemptionGridBindingList() As System.ComponentModel.BindingList(Of clsNotificationSerialNoRow)
        Get
            Return _ExcemptionGridBindingList
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsNotificationSerialNoRow))
            _ExcemptionGridBindingList = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcemptionGridBindingList"))
        End Set
    End Property

    ''' <summary>
    ''' Called from the A10_5 setter on every assignment. Each exemption row gets the provider
    ''' percent through ChangePercents. If one row throws, the rows before it keep the new percent
    ''' and the rows after it keep the old one.
    ''' </summary>
    Friend Sub TryFillProviderReversePercentInExcemptionNotSlnos()
        Try
            Dim Percent As Decimal
            If IsNumeric(_A10_5) Then
                Percent = Val(_A10_5)
            End If
            ' A Nothing list throws here, and the catch shows the message. Being a Sub, it gives
            ' the caller no result to check.
            For Each R In ExcemptionGridBindingList
                ' The provider percentage goes in the first argument and -1 goes in the receiver
                ' slot. The receiver method does the reverse. Percent stays 0 when _A10_5 is not
                ' numeric.
                R.ChangePercents(Percent, -1, True, False)
            Next
        Catch ex As Exception
            MessageBox.Show("Fill Provider Reverse% ExcemptionNotSlnos " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Called from the A10_6 setter on every assignment. It has the same row-by-row behaviour and
    ''' error handling as the provider method, and the percent comes from ReversePercent.
    ''' </summary>
    Friend Sub TryFillReceiverReversePercentInExcemptionNotSlnos()
        Try
            Dim Percent As Decimal
            ' The bracketed comment UpdateA10_6List appends is dropped, as in the A10_6 setter.
            Percent = ReversePercent(_A10_6)
            For Each R In ExcemptionGridBindingList
                R.ChangePercents(-1, Percent, True, False)
            Next
        Catch ex As Exception
            MessageBox.Show("Fill Receiver Reverse% ExcemptionNotSlnos " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private _A12_1 As String

    ''' <summary>
    ''' Same mapping as A11_1: only "Yes" enables the abatement list. Every assignment raises
    ''' PropertyChanged and sets the flag again.
    ''' </summary>
    Public Property A12_1() As String
        Get
            Return _A12_1
        End Get
        Set(ByVal value As String)
            _A12_1 = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A12_1"))
            Select Case _A12_1
                Case "No"
                    A12_1ListEnabled = False
                Case "Yes"
                    A12_1ListEnabled = True
                Case Else
                    A12_1ListEnabled = False
            End Select
        End Set
    End Property

    Private _A12_1ListEnabled As Boolean

    ''' <summary>
    ''' Read by RemoveAbatementNotSlnosIfUnwanted to decide whether to clear the abatement rows.
    ''' Unlike A11_1ListEnabled, it does not touch the calculators.
    ''' </summary>
    Public Property A12_1ListEnabled() As Boolean
        Get
            Return _A12_1ListEnabled
        End Get
        Set(ByVal value As Boolean)
            _A12_1ListEnabled = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A12_1ListEnabled"))
        End Set
    End Property

    ''' <summary>
    ''' Does for the abatement rows what the exemption cleanup does: clears them when A12.1 is not
    ''' Yes. It returns False if the list is Nothing or a removal throws, with a message only under
    ''' the debugger.
    ''' </summary>
    Friend Function RemoveAbatementNotSlnosIfUnwanted() As Boolean
        Try
            If _A12_1ListEnabled = False Then
                ' For three rows the loop removes index 2, then 1, then 0, leaving the same list
                ' object empty.
                For I As Integer = _AbatementGridBindingList.Count - 1 To 0 Step -1
                    AbatementGridBindingList.RemoveAt(I)
                Next
            End If
            Return True
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("RemoveAbatementNotSlnosIfUnwanted : " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Declared WithEvents like the exemption list, so replacing it through the property moves any
    ''' Handles clauses to the new list.
    ''' </summary>
    Private WithEvents _AbatementGridBindingList As System.ComponentModel.BindingList(Of clsNotificationSerialNoRow)
    Public Property AbatementGridBindingList() As System.ComponentModel.BindingList(Of clsNotificationSerialNoRow)
        Get
            Return _AbatementGridBindingList
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsNotificationSerialNoRow))
            _AbatementGridBindingList = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbatementGridBindingList"))
        End Set
    End Property

    Private _A13_1 As String

    ''' <summary>
    ''' Same mapping as A11_1 and A12_1, here for the provisional assessment orders.
    ''' </summary>
    Public Property A13_1() As String
        Get
            Return _A13_1
        End Get
        Set(ByVal value As String)
            _A13_1 = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A13_1"))
            Select Case _A13_1
                Case "No"
                    A13_1ListEnabled = False
                Case "Yes"
                    A13_1ListEnabled = True
                Case Else
                    A13_1ListEnabled = False
            End Select
        End Set
    End Property

    Private _A13_1ListEnabled As Boolean

    ''' <summary>
    ''' Read by RemoveProvisionalOrderDetailsIfUnwanted. The calculators do not receive it.
    ''' </summary>
    Public Property A13_1ListEnabled() As Boolean
        Get
            Return _A13_1ListEnabled
        End Get
        Set(ByVal value As Boolean)
            _A13_1ListEnabled = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A13_1ListEnabled"))
        End Set
    End Property

    ''' <summary>
    ''' Clears the provisional order rows when A13.1 is not Yes, walking from the last index down as
    ''' the other two cleanups do. A Nothing list makes it return False.
    ''' </summary>
    Friend Function RemoveProvisionalOrderDetailsIfUnwanted() As Boolean
        Try
            If _A13_1ListEnabled = False Then
                For I As Integer = _ProvisionalOrderBindingList.Count - 1 To 0 Step -1
                    ProvisionalOrderBindingList.RemoveAt(I)
                Next
            End If
            Return True
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("RemoveProvisionalOrderDetailsIfUnwanted : " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Not declared WithEvents, unlike the two notification lists, so Handles clauses cannot
    ''' subscribe to this list's events through the field.
    ''' </summary>
    Private _ProvisionalOrderBindingList As System.ComponentModel.BindingList(Of clsProvisionalAssessmentRow)
    Public Property ProvisionalOrderBindingList() As System.ComponentModel.BindingList(Of clsProvisionalAssessmentRow)
        Get
            Return _ProvisionalOrderBindingList
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsProvisionalAssessmentRow))
            _ProvisionalOrderBindingList = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ProvisionalOrderBindingList"))
        End Set
    End Property

    ''' <summary>
    ''' Used by reports to name the columns A to G
    ''' </summary>
    Default Friend ReadOnly Property ColumnHeader(Col As enmRetCol) As String
        Get
            ' Columns A to F are the six months of the half-year, and G is the total. A period
            ' that is neither half gets the combined "April/October" style labels.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Example: Monthly with April_September and enmRetCol.Fourth gives "July". The
                ' same column with October_March gives "January".
                If ReturnPeriod = enmST_Return_Period.April_September Then
                    Select Case Col
                        Case enmRetCol.First : Return "April"
                        Case enmRetCol.Second : Return "May"
                        Case enmRetCol.Third : Return "June"
                        Case enmRetCol.Fourth : Return "July"
                        Case enmRetCol.Fifth : Return "August"
                        Case enmRetCol.Sixth : Return "September"
                        Case enmRetCol.Total : Return "Total"
                    End Select
                ElseIf ReturnPeriod = enmST_Return_Period.October_March Then
                    Select Case Col
                        Case enmRetCol.First : Return "October"
                        Case enmRetCol.Second : Return "November"
                        Case enmRetCol.Third : Return "December"
                        Case enmRetCol.Fourth : Return "January"
                        Case enmRetCol.Fifth : Return "February"
                        Case enmRetCol.Sixth : Return "March"
                        Case enmRetCol.Total : Return "Total"
                    End Select
                Else
                    ' Each label names the matching month of both halves, so "Apr/Oct" serves as
                    ' the first column of either half.
                    Select Case Col
                        Case enmRetCol.First : Return "Apr/Oct"
                        Case enmRetCol.Second : Return "May/Nov"
                        Case enmRetCol.Third : Return "Jun/Dec"
                        Case enmRetCol.Fourth : Return "Jul/Jan"
                        Case enmRetCol.Fifth : Return "Aug/Feb"
                        Case enmRetCol.Sixth : Return "Sep/Mar"
                        Case enmRetCol.Total : Return "Total"
                    End Select
                End If
            Else '----QUARTERLY
                ' A quarterly return uses only A and B for its two quarters. C to F are empty so
                ' reports can leave them blank.
                If ReturnPeriod = enmST_Return_Period.April_September Then
                    ' Every ReturnUnitPeriod other than Monthly lands in this branch. Example:
                    ' October_March with enmRetCol.Second gives "Jan-Mar", and enmRetCol.Third
                    ' gives "".
                    Select Case Col
                        Case enmRetCol.First : Return "Apr-Jun"
                        Case enmRetCol.Second : Return "Jul-Sep"
                        Case enmRetCol.Third : Return ""
                        Case enmRetCol.Fourth : Return ""
                        Case enmRetCol.Fifth : Return ""
                        Case enmRetCol.Sixth : Return ""
                        Case enmRetCol.Total : Return "Total"
                    End Select
                ElseIf ReturnPeriod = enmST_Return_Period.October_March Then
                    Select Case Col
                        Case enmRetCol.First : Return "Oct-Dec"
                        Case enmRetCol.Second : Return "Jan-Mar"
                        Case enmRetCol.Third : Return ""
                        Case enmRetCol.Fourth : Return ""
                        Case enmRetCol.Fifth : Return ""
                        Case enmRetCol.Sixth : Return ""
                        Case enmRetCol.Total : Return "Total"
                    End Select
                Else
                    ' Neither half: the quarter labels of both halves are joined with "/".
                    Select Case Col
                        Case enmRetCol.First : Return "Apr-Jun/Oct-Dec"
                        Case enmRetCol.Second : Return "Jul-Sep/Jan-Mar"
                        Case enmRetCol.Third : Return ""
                        Case enmRetCol.Fourth : Return ""
                        Case enmRetCol.Fifth : Return ""
                        Case enmRetCol.Sixth : Return ""
                        Case enmRetCol.Total : Return "Total"
                    End Select
                End If
            End If
            ' Reached only when Col is not one of A to G.
            Return "?"
        End Get
    End Property

    ''' <summary>
    ''' Starts at the enum's default (zero) value. An assignment of that same value does nothing: no
    ''' event and no push to the calculators.
    ''' </summary>
    Private m_ReturnPeriod As enmST_Return_Period
    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' Pushes the value to both calculators only when it changes, and only then raises the
            ' event. Both calculators must already be set, because there is no null check here.
            If m_ReturnPeriod <> value Then
                m_ReturnPeriod = value
                ' ProviderCalculator is updated before ReceiverCalculator. If the receiver is
                ' Nothing, the field and the provider already hold the new period when the throw
                ' comes, and no event is raised.
                ProviderCalculator.ReturnPeriod = m_ReturnPeriod
                ReceiverCalculator.ReturnPeriod = m_ReturnPeriod
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReturnPeriod"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' See also clsReturnDateDetailsRow.FinancialYear 
    ''' </summary>
    Private m_FinancialYear As String
    ''' <summary>
    ''' There is no equality check, so every assignment raises the event and pushes the year to both
    ''' calculators, even when the year is unchanged.
    ''' </summary>
    Public Property FinancialYear() As String
        Get
            Return m_FinancialYear
        End Get
        Set(ByVal value As String)
            ' Trims surrounding spaces. Nothing and "" are stored as they are.
            If Not String.IsNullOrEmpty(value) Then
                value = value.Trim
            End If
            m_FinancialYear = value
            ' The event is raised before the calculators receive the new year, so handlers still
            ' see the old year in them. Both calculators must be set.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("FinancialYear"))
            ' A Nothing ProviderCalculator throws here after the field and the event are already
            ' done. The stored year and the calculators can then differ.
            ProviderCalculator.FinancialYear = m_FinancialYear
            ReceiverCalculator.FinancialYear = m_FinancialYear
        End Set
    End Property

    ''' <summary>
    ''' An assignment equal to the enum's default (zero) value is ignored when the field still holds
    ''' that default. The calculators then keep whatever unit period they started with.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            ' Both calculators must be set. No PropertyChanged is raised here, even though
            ' ColumnHeader depends on this value.
            If m_ReturnUnitPeriod <> value Then
                m_ReturnUnitPeriod = value
                ProviderCalculator.ReturnUnitPeriod = m_ReturnUnitPeriod
                ReceiverCalculator.ReturnUnitPeriod = m_ReturnUnitPeriod
            End If
        End Set
    End Property

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class react to the provider calculator's events.
    ''' Assigning a new calculator moves those handlers to it.
    ''' </summary>
    Private WithEvents _ProviderCalculator As clsPartB1

    ''' <summary>
    ''' Replacing the calculator copies nothing into it. FinancialYear, ServiceName and the A10 and
    ''' A11 flags reach the new one only when those properties are next set. ReturnPeriod and
    ''' ReturnUnitPeriod reach it only when they next change.
    ''' </summary>
    Public Property ProviderCalculator() As clsPartB1
        Get
            Return _ProviderCalculator
        End Get
        Set(ByVal value As clsPartB1)
            _ProviderCalculator = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ProviderCalculator"))
        End Set
    End Property

    Private WithEvents _ReceiverCalculator As clsPartB2

    ''' <summary>
    ''' Same rules as ProviderCalculator: a new receiver calculator gets no earlier settings until
    ''' the matching properties are set or changed again.
    ''' </summary>
    Public Property ReceiverCalculator() As clsPartB2
        Get
            Return _ReceiverCalculator
        End Get
        Set(ByVal value As clsPartB2)
            _ReceiverCalculator = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ReceiverCalculator"))
        End Set
    End Property

#Region "Totals"

    ''' <summary>
    ''' Written only by UpdatePayablesValues, and 0 until that method first runs. The four cess
    ''' totals below follow the same rule.
    ''' </summary>
    Private m_ServiceTaxPayableTotal As Double
    Public ReadOnly Property ServiceTaxPayableTotal() As Double
        Get
            Return m_ServiceTaxPayableTotal
        End Get
    End Property

    Private m_EduCessPayableTotal As Double
    Public ReadOnly Property EduCessPayableTotal() As Double
        Get
            Return m_EduCessPayableTotal
        End Get
    End Property

    Private m_SHECessPayableTotal As Double
    Public ReadOnly Property SHECessPayableTotal() As Double
        Get
            Return m_SHECessPayableTotal
        End Get
    End Property

    Private m_SwachhCessPayableTotal As Double
    Public ReadOnly Property SwachhCessPayableTotal() As Double
        Get
            Return m_SwachhCessPayableTotal
        End Get
    End Property

    Private m_KrishiCessPayableTotal As Double
    Public ReadOnly Property KrishiCessPayableTotal() As Double
        Get
            Return m_KrishiCessPayableTotal
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Both calculators must be set. If ProviderCalculator is Nothing, the first call throws, the
    ''' message is shown, and False is returned with all five totals unchanged.
    ''' </summary>
    Public Function UpdatePayablesValues() As Boolean
        Try

            ' One new row object is passed to all ten calls below.
            Dim RetRow As New clsReturnRow

            ' Each total is the provider part plus the receiver part. For example, 1000 payable by
            ' the provider and 500 by the receiver gives 1500. The totals are assigned one after
            ' another, so if a call throws, the earlier totals are already new and the later ones
            ' keep their old values.
            m_ServiceTaxPayableTotal = ProviderCalculator.TotalServiceTaxPayable(RetRow)
            m_ServiceTaxPayableTotal += ReceiverCalculator.TotalServiceTaxPayable(RetRow)

            m_EduCessPayableTotal = ProviderCalculator.TotalEduCessTaxPayable(RetRow)
            m_EduCessPayableTotal += ReceiverCalculator.TotalEduCessTaxPayable(RetRow)

            m_SHECessPayableTotal = ProviderCalculator.TotalSHECessTaxPayable(RetRow)
            m_SHECessPayableTotal += ReceiverCalculator.TotalSHECessTaxPayable(RetRow)

            m_SwachhCessPayableTotal = ProviderCalculator.TotalSBCessPayable(RetRow)
            m_SwachhCessPayableTotal += ReceiverCalculator.TotalSBCessPayable(RetRow)

            m_KrishiCessPayableTotal = ProviderCalculator.TotalKrishiKalyanCessPayable(RetRow)
            m_KrishiCessPayableTotal += ReceiverCalculator.TotalKrishiKalyanCessPayable(RetRow)

            ' The total fields raise no change event, so callers must read the properties again
            ' after this returns True.
            Return True
        Catch ex As Exception
            MessageBox.Show("SP UpdatePayablesValues " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Reached only through the catch, because success returns inside the Try.
        Return False
    End Function

    ''' <summary>
    ''' Unlike the other list properties here, assigning a new list raises no PropertyChanged.
    ''' Validate clears and refills the existing list instead of replacing it.
    ''' </summary>
    Public Property ErrorMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal Value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_ErrorMessages = Value
        End Set
    End Property

    Private m_ErrorMessages As System.ComponentModel.BindingList(Of clsValidateInfo)

    ''' <summary>
    ''' Same as ErrorMessages. Validate fills it with every message from the provisional order rows
    ''' that is not an error.
    ''' </summary>
    Public Property WarningMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal Value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_WarningMessages = Value
        End Set
    End Property
    Private m_WarningMessages As System.ComponentModel.BindingList(Of clsValidateInfo)


#Region "Service"

    ''' <summary>
    ''' Raised with the property name as a string. If a property is renamed and its string is not
    ''' changed with it, handlers never learn of that property's changes.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Reverse charge tables (sheets "Provider" and "Receiver" with ServiceID, ReverseCharge, Comment) read from the
    ''' database; UpdateA10_6List takes the receiver percents of this service from them.
    ''' </summary>
    Private Shared _ReverseChargesTables As DataSet
    ''' <summary>
    ''' Shared: every instance reads the same DataSet, so one assignment serves all services. It
    ''' must be assigned before any instance calls UpdateA10_6List.
    ''' </summary>
    Friend Shared Property ReverseChargesTables() As DataSet
        Get
            Return _ReverseChargesTables
        End Get
        Set(ByVal value As DataSet)
            _ReverseChargesTables = value
        End Set
    End Property

    ''' <summary>Database ID of the service (Tbl_Service.ID).</summary>
    Private m_ServiceID As String
    ''' <summary>
    ''' Put unquoted into the RowFilter by UpdateA10_6List. An empty or Nothing ID gives the filter
    ''' "ServiceID=", which cannot be parsed and makes that method return False.
    ''' </summary>
    Public Property ServiceID() As String
        Get
            Return m_ServiceID
        End Get
        Set(ByVal value As String)
            m_ServiceID = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ServiceID"))
        End Set
    End Property

    ''' <summary>Service code sent as ServiceProvided in the XML return.</summary>
    Private m_Code As String
    Public Property Code() As String
        Get
            Return m_Code
        End Get
        Set(ByVal value As String)
            m_Code = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Code"))
        End Set
    End Property

    ''' <summary>Sub clause of the service; "-" means none.</summary>
    Private m_SubClause As String
    Public Property SubClause() As String
        Get
            Return m_SubClause
        End Get
        Set(ByVal value As String)
            m_SubClause = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SubClause"))
        End Set
    End Property

    ''' <summary>Name of the service; both calculators get it too.</summary>
    Private m_ServiceName As String
    Public Property ServiceName() As String
        Get
            Return m_ServiceName
        End Get
        Set(ByVal value As String)
            m_ServiceName = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ServiceName"))
            ' Both calculators name the service in their messages.
            If ProviderCalculator IsNot Nothing Then ProviderCalculator.ServiceName = value
            If ReceiverCalculator IsNot Nothing Then ReceiverCalculator.ServiceName = value
        End Set
    End Property

    ''' <summary>Database row of the service with its account codes (GAR-7 challan).</summary>
    Private m_ServiceDataBaseRow As clsServiceInfo
    Public Property ServiceDataBaseRow() As clsServiceInfo
        Get
            Return m_ServiceDataBaseRow
        End Get
        Set(ByVal value As clsServiceInfo)
            m_ServiceDataBaseRow = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ServiceDataBaseRow"))
        End Set
    End Property

    ''' <summary>True once InitNew has filled the default rows, so a loaded service is not filled again.</summary>
    Public Property Initialized() As Boolean

    ''' <summary>
    ''' Fills the default rate rows of both calculators once. A second call does nothing.
    ''' </summary>
    Public Sub InitNew()
        ' Copies FinancialYear again right before the calculators' InitNew. The calculators then
        ' fill their rows for the year held now, even if one was replaced after FinancialYear was
        ' last set.
        Try
            If Initialized Then Exit Sub
            ProviderCalculator.FinancialYear = FinancialYear
            ReceiverCalculator.FinancialYear = FinancialYear
            ProviderCalculator.InitNew()
            ReceiverCalculator.InitNew()
            ' Set only after both InitNew calls return. If the receiver throws, the flag stays
            ' False, and a later call runs the provider's InitNew again as well.
            Initialized = True
        Catch ex As Exception
            MessageBox.Show("InitNew ServicePart " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Creates both calculators first, because setters such as A11_1ListEnabled and ReturnPeriod
    ''' use them. Every list starts empty and not Nothing, which the fill methods and
    ''' UpdateA10_6List need.
    ''' </summary>
    Public Sub New()
        ProviderCalculator = New clsPartB1
        ReceiverCalculator = New clsPartB2
        A10_5List = New BindingList(Of String)
        A10_6List = New BindingList(Of String)
        ' Set through the property, so the WithEvents field is wired up from the start.
        ExcemptionGridBindingList = New BindingList(Of clsNotificationSerialNoRow)
        AbatementGridBindingList = New BindingList(Of clsNotificationSerialNoRow)
        ProvisionalOrderBindingList = New BindingList(Of clsProvisionalAssessmentRow)
        ErrorMessages = New BindingList(Of clsValidateInfo)
        WarningMessages = New BindingList(Of clsValidateInfo)
        AbateErrorsB1List = New BindingList(Of clsValidateInfo)
        AbateErrorsB2List = New BindingList(Of clsValidateInfo)
        ExcemptionErrorsB1List = New BindingList(Of clsValidateInfo)
        ExcemptionErrorsB2List = New BindingList(Of clsValidateInfo)
    End Sub

#End Region

#Region "A10"

    ''' <summary>A10.1: "Yes" when the assessee is a service provider under Section 68(1).</summary>
    Private m_A10_1 As String
    Public Property A10_1() As String
        Get
            Return m_A10_1
        End Get
        Set(ByVal value As String)
            m_A10_1 = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A10_1"))
            ' Example: "Yes" sets IsProvider True, while "No", "" or Nothing sets it False. The
            ' flag is pushed on every assignment, changed or not.
            If ProviderCalculator IsNot Nothing Then ProviderCalculator.IsProvider = (value = Yes)
        End Set
    End Property

    ''' <summary>A10.2: "Yes" when the assessee is liable as the service receiver under Section 68(2).</summary>
    Private m_A10_2 As String
    Public Property A10_2() As String
        Get
            Return m_A10_2
        End Get
        Set(ByVal value As String)
            m_A10_2 = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A10_2"))
            ' Same rule for the receiver: only the exact Yes text sets IsReceiver, and any other
            ' value clears it.
            If ReceiverCalculator IsNot Nothing Then ReceiverCalculator.IsReceiver = (value = Yes)
        End Set
    End Property

    ''' <summary>A10.3: "Yes" when the provider pays under partial reverse charge; it enables the A10.5 percents.</summary>
    Private m_A10_3 As String
    ''' <summary>
    ''' Besides the calculator flag, this answer enables the A10.5 list. Answering No does not clear
    ''' A10_5, but the percentage getters below report A10_5 only while A10_3 is Yes.
    ''' </summary>
    Public Property A10_3() As String
        Get
            Return m_A10_3
        End Get
        Set(ByVal value As String)
            m_A10_3 = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A10_3"))
            If ProviderCalculator IsNot Nothing Then ProviderCalculator.IsProviderPartialReverseCharge = (value = Yes)
            ' Set on every assignment, whether or not the calculator exists.
            A10_5ListEnabled = (value = Yes)
        End Set
    End Property

    ''' <summary>A10.4: "Yes" when the receiver pays under partial reverse charge; it enables the A10.6 percents.</summary>
    Private m_A10_4 As String
    ''' <summary>
    ''' Mirror of A10_3 for the receiver: it sets the receiver calculator's partial reverse charge
    ''' flag and enables the A10.6 list.
    ''' </summary>
    Public Property A10_4() As String
        Get
            Return m_A10_4
        End Get
        Set(ByVal value As String)
            m_A10_4 = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A10_4"))
            If ReceiverCalculator IsNot Nothing Then ReceiverCalculator.IsProviderPartialReverseCharge = (value = Yes)
            A10_6ListEnabled = (value = Yes)
        End Set
    End Property

    ''' <summary>
    ''' A10.5: percent of the tax the provider pays under partial reverse charge. A "[comment]" after the number is
    ''' dropped; the provider calculator and the exemption rows get the number.
    ''' </summary>
    Public Property A10_5() As String
        Get
            Return _A10_5
        End Get
        Set(ByVal value As String)
            ' On a real change the provider calculator, if set, gets ReversePercent of the new
            ' text. So "50 [x]" gives it 50 and "abc" gives it 0.
            If Not _A10_5 = value Then
                _A10_5 = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A10_5"))
                If ProviderCalculator IsNot Nothing Then ProviderCalculator.ProviderReverseChargePercentage = ReversePercent(_A10_5)
            End If
            ' Called outside the change check, so assigning the same text again still refreshes
            ' the provider percent in all exemption rows.
            TryFillProviderReversePercentInExcemptionNotSlnos()
        End Set
    End Property

    ''' <summary>The number in an A10.5/A10.6 text such as "50 [x]"; 0 when there is none.</summary>
    Private Shared Function ReversePercent(ByVal Text As String) As Double
        ' Nothing becomes "" so the string calls below cannot fail on it.
        Dim S As String = If(Text, "")
        ' Only the first "[" counts: "40 [a] [b]" is cut to "40" and gives 40. "[x]" alone leaves
        ' "", which gives 0.
        If S.Contains("[") Then S = S.Substring(0, S.IndexOf("[")).Trim
        ' IsNumeric stops Val from reading a leading number out of text such as "50abc", which
        ' therefore gives 0 rather than 50.
        If IsNumeric(S) Then Return Val(S)
        Return 0
    End Function

    ''' <summary>Percents offered for A10.5.</summary>
    Private m_A10_5List As BindingList(Of String)
    Public Property A10_5List() As BindingList(Of String)
        Get
            Return m_A10_5List
        End Get
        Set(ByVal value As BindingList(Of String))
            m_A10_5List = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A10_5List"))
        End Set
    End Property

    ''' <summary>Percents offered for A10.6 (see UpdateA10_6List).</summary>
    Private m_A10_6List As BindingList(Of String)
    Public Property A10_6List() As BindingList(Of String)
        Get
            Return m_A10_6List
        End Get
        Set(ByVal value As BindingList(Of String))
            m_A10_6List = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A10_6List"))
        End Set
    End Property

    ''' <summary>A10.5 can be chosen only with partial reverse charge (A10.3 Yes).</summary>
    Private m_A10_5ListEnabled As Boolean
    ''' <summary>
    ''' Only stored and announced. Turning it off leaves A10_5 and the calculator's percent as they
    ''' are.
    ''' </summary>
    Public Property A10_5ListEnabled() As Boolean
        Get
            Return m_A10_5ListEnabled
        End Get
        Set(ByVal value As Boolean)
            m_A10_5ListEnabled = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A10_5ListEnabled"))
        End Set
    End Property

    ''' <summary>A10.6 can be chosen only with partial reverse charge (A10.4 Yes).</summary>
    Private m_A10_6ListEnabled As Boolean
    Public Property A10_6ListEnabled() As Boolean
        Get
            Return m_A10_6ListEnabled
        End Get
        Set(ByVal value As Boolean)
            m_A10_6ListEnabled = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A10_6ListEnabled"))
        End Set
    End Property

#End Region

#Region "Abatement and exemption calculator"

    ''' <summary>
    ''' Written only by RecalculateAbateColsB1, which also raises the change events. Each value is
    ''' that period's sum of the rows' rounded abatement amounts.
    ''' </summary>
    Private m_GrossAbateB1First As Double
    Public ReadOnly Property GrossAbateB1First() As Double
        Get
            Return m_GrossAbateB1First
        End Get
    End Property
    Private m_GrossAbateB1Second As Double
    Public ReadOnly Property GrossAbateB1Second() As Double
        Get
            Return m_GrossAbateB1Second
        End Get
    End Property
    Private m_GrossAbateB1Third As Double
    Public ReadOnly Property GrossAbateB1Third() As Double
        Get
            Return m_GrossAbateB1Third
        End Get
    End Property
    Private m_GrossAbateB1Fourth As Double
    Public ReadOnly Property GrossAbateB1Fourth() As Double
        Get
            Return m_GrossAbateB1Fourth
        End Get
    End Property
    Private m_GrossAbateB1Fifth As Double
    Public ReadOnly Property GrossAbateB1Fifth() As Double
        Get
            Return m_GrossAbateB1Fifth
        End Get
    End Property
    Private m_GrossAbateB1Sixth As Double
    Public ReadOnly Property GrossAbateB1Sixth() As Double
        Get
            Return m_GrossAbateB1Sixth
        End Get
    End Property
    Private m_GrossAbateB1Total As Double
    Public ReadOnly Property GrossAbateB1Total() As Double
        Get
            Return m_GrossAbateB1Total
        End Get
    End Property

    ''' <summary>
    ''' Written only by RecalculateExcemptionColsB1, as the per-period sum of the rows' rounded
    ''' exemption amounts.
    ''' </summary>
    Private m_GrossExcemptionB1First As Double
    Public ReadOnly Property GrossExcemptionB1First() As Double
        Get
            Return m_GrossExcemptionB1First
        End Get
    End Property
    Private m_GrossExcemptionB1Second As Double
    Public ReadOnly Property GrossExcemptionB1Second() As Double
        Get
            Return m_GrossExcemptionB1Second
        End Get
    End Property
    Private m_GrossExcemptionB1Third As Double
    Public ReadOnly Property GrossExcemptionB1Third() As Double
        Get
            Return m_GrossExcemptionB1Third
        End Get
    End Property
    Private m_GrossExcemptionB1Fourth As Double
    Public ReadOnly Property GrossExcemptionB1Fourth() As Double
        Get
            Return m_GrossExcemptionB1Fourth
        End Get
    End Property
    Private m_GrossExcemptionB1Fifth As Double
    Public ReadOnly Property GrossExcemptionB1Fifth() As Double
        Get
            Return m_GrossExcemptionB1Fifth
        End Get
    End Property
    Private m_GrossExcemptionB1Sixth As Double
    Public ReadOnly Property GrossExcemptionB1Sixth() As Double
        Get
            Return m_GrossExcemptionB1Sixth
        End Get
    End Property
    Private m_GrossExcemptionB1Total As Double
    Public ReadOnly Property GrossExcemptionB1Total() As Double
        Get
            Return m_GrossExcemptionB1Total
        End Get
    End Property

    ''' <summary>
    ''' Receiver counterparts of the abatement figures, written only by RecalculateAbateColsB2.
    ''' </summary>
    Private m_GrossAbateB2First As Double
    Public ReadOnly Property GrossAbateB2First() As Double
        Get
            Return m_GrossAbateB2First
        End Get
    End Property
    Private m_GrossAbateB2Second As Double
    Public ReadOnly Property GrossAbateB2Second() As Double
        Get
            Return m_GrossAbateB2Second
        End Get
    End Property
    Private m_GrossAbateB2Third As Double
    Public ReadOnly Property GrossAbateB2Third() As Double
        Get
            Return m_GrossAbateB2Third
        End Get
    End Property
    Private m_GrossAbateB2Fourth As Double
    Public ReadOnly Property GrossAbateB2Fourth() As Double
        Get
            Return m_GrossAbateB2Fourth
        End Get
    End Property
    Private m_GrossAbateB2Fifth As Double
    Public ReadOnly Property GrossAbateB2Fifth() As Double
        Get
            Return m_GrossAbateB2Fifth
        End Get
    End Property
    Private m_GrossAbateB2Sixth As Double
    Public ReadOnly Property GrossAbateB2Sixth() As Double
        Get
            Return m_GrossAbateB2Sixth
        End Get
    End Property
    Private m_GrossAbateB2Total As Double
    Public ReadOnly Property GrossAbateB2Total() As Double
        Get
            Return m_GrossAbateB2Total
        End Get
    End Property

    ''' <summary>
    ''' Written only by RecalculateExcemptionColsB2, which uses each row's PercentReceiver.
    ''' </summary>
    Private m_GrossExcemptionB2First As Double
    Public ReadOnly Property GrossExcemptionB2First() As Double
        Get
            Return m_GrossExcemptionB2First
        End Get
    End Property
    Private m_GrossExcemptionB2Second As Double
    Public ReadOnly Property GrossExcemptionB2Second() As Double
        Get
            Return m_GrossExcemptionB2Second
        End Get
    End Property
    Private m_GrossExcemptionB2Third As Double
    Public ReadOnly Property GrossExcemptionB2Third() As Double
        Get
            Return m_GrossExcemptionB2Third
        End Get
    End Property
    Private m_GrossExcemptionB2Fourth As Double
    Public ReadOnly Property GrossExcemptionB2Fourth() As Double
        Get
            Return m_GrossExcemptionB2Fourth
        End Get
    End Property
    Private m_GrossExcemptionB2Fifth As Double
    Public ReadOnly Property GrossExcemptionB2Fifth() As Double
        Get
            Return m_GrossExcemptionB2Fifth
        End Get
    End Property
    Private m_GrossExcemptionB2Sixth As Double
    Public ReadOnly Property GrossExcemptionB2Sixth() As Double
        Get
            Return m_GrossExcemptionB2Sixth
        End Get
    End Property
    Private m_GrossExcemptionB2Total As Double
    Public ReadOnly Property GrossExcemptionB2Total() As Double
        Get
            Return m_GrossExcemptionB2Total
        End Get
    End Property

    ''' <summary>Messages of ValidateAbateCalculationsB1.</summary>
    Private m_AbateErrorsB1List As BindingList(Of clsValidateInfo)
    Public Property AbateErrorsB1List() As BindingList(Of clsValidateInfo)
        Get
            Return m_AbateErrorsB1List
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_AbateErrorsB1List = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbateErrorsB1List"))
        End Set
    End Property

    ''' <summary>Messages of ValidateExcemptionCalculationsB1.</summary>
    Private m_ExcemptionErrorsB1List As BindingList(Of clsValidateInfo)
    Public Property ExcemptionErrorsB1List() As BindingList(Of clsValidateInfo)
        Get
            Return m_ExcemptionErrorsB1List
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ExcemptionErrorsB1List = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcemptionErrorsB1List"))
        End Set
    End Property

    ''' <summary>Messages of ValidateAbateCalculationsB2.</summary>
    Private m_AbateErrorsB2List As BindingList(Of clsValidateInfo)
    Public Property AbateErrorsB2List() As BindingList(Of clsValidateInfo)
        Get
            Return m_AbateErrorsB2List
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_AbateErrorsB2List = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("AbateErrorsB2List"))
        End Set
    End Property

    ''' <summary>Messages of ValidateExcemptionCalculationsB2.</summary>
    Private m_ExcemptionErrorsB2List As BindingList(Of clsValidateInfo)
    Public Property ExcemptionErrorsB2List() As BindingList(Of clsValidateInfo)
        Get
            Return m_ExcemptionErrorsB2List
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ExcemptionErrorsB2List = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcemptionErrorsB2List"))
        End Set
    End Property

    ''' <summary>
    ''' Provider side: each row's abatement amount is its applicable value times Percent/100,
    ''' and GrossAbateB1* add the rows up per period.
    ''' </summary>
    Public Sub RecalculateAbateColsB1()
        ' Returns at once if a run is already going on, so a call made again while the row amounts
        ' are being written does nothing. The Finally clears the flag even after an error.
        If IsBusyInCalculatingAbtColsB1 Then Exit Sub
        IsBusyInCalculatingAbtColsB1 = True
        Try
            ' Seven slots: 0 to 5 for the periods and 6 for the total.
            Dim Sum(6) As Double
            ' With no list, every sum stays 0, so the gross figures are reset to 0 and the events
            ' still go out.
            If AbatementGridBindingList IsNot Nothing Then
                For Each R As clsNotificationSerialNoRow In AbatementGridBindingList
                    ' Each amount is rounded to 2 decimals before it is added. Example: applicable
                    ' 333.33 at 33% is 109.9989, stored as 110.00 and summed as 110.
                    R.AbtAmountFirst = Math.Round(R.AbtAmountApplicableFirst * R.Percent / 100, 2) : Sum(0) += R.AbtAmountFirst
                    R.AbtAmountSecond = Math.Round(R.AbtAmountApplicableSecond * R.Percent / 100, 2) : Sum(1) += R.AbtAmountSecond
                    R.AbtAmountThird = Math.Round(R.AbtAmountApplicableThird * R.Percent / 100, 2) : Sum(2) += R.AbtAmountThird
                    R.AbtAmountFourth = Math.Round(R.AbtAmountApplicableFourth * R.Percent / 100, 2) : Sum(3) += R.AbtAmountFourth
                    R.AbtAmountFifth = Math.Round(R.AbtAmountApplicableFifth * R.Percent / 100, 2) : Sum(4) += R.AbtAmountFifth
                    R.AbtAmountSixth = Math.Round(R.AbtAmountApplicableSixth * R.Percent / 100, 2) : Sum(5) += R.AbtAmountSixth
                    ' The row total adds the six rounded amounts, so it can differ slightly from
                    ' the applicable total times the percent, rounded once.
                    R.AbtAmountTotal = R.AbtAmountFirst + R.AbtAmountSecond + R.AbtAmountThird + R.AbtAmountFourth + R.AbtAmountFifth + R.AbtAmountSixth
                Next
            End If
            ' Adding the six period sums gives the same figure as adding the row totals, up to
            ' floating point order.
            Sum(6) = Sum(0) + Sum(1) + Sum(2) + Sum(3) + Sum(4) + Sum(5)
            ' The read-only properties change only through these fields, and the events follow in
            ' one batch after all seven are written.
            m_GrossAbateB1First = Sum(0)
            m_GrossAbateB1Second = Sum(1)
            m_GrossAbateB1Third = Sum(2)
            m_GrossAbateB1Fourth = Sum(3)
            m_GrossAbateB1Fifth = Sum(4)
            m_GrossAbateB1Sixth = Sum(5)
            m_GrossAbateB1Total = Sum(6)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB1First"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB1Second"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB1Third"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB1Fourth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB1Fifth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB1Sixth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB1Total"))
        Catch ex As Exception
            MessageBox.Show("RecalculateAbateColsB1 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            IsBusyInCalculatingAbtColsB1 = False
        End Try
    End Sub

    ''' <summary>
    ''' Checks the abatement rows of the provider side: percents from 0 to 100, no negative amounts, and per
    ''' period the applicable values together not above the gross amount (B1.1). Refills AbateErrorsB1List.
    ''' </summary>
    Public Function ValidateAbateCalculationsB1() As Boolean
        ' Messages are gathered in a local list and written to AbateErrorsB1List only at the end.
        ' An exception midway leaves the previous messages in place.
        Try
            Dim Errs As New List(Of clsValidateInfo)
            ' Six per-period sums of the applicable values over all rows, compared with B1.1 after
            ' the loop.
            Dim Applicable(5) As Double
            If AbatementGridBindingList IsNot Nothing Then
                For I As Integer = 0 To AbatementGridBindingList.Count - 1
                    Dim R As clsNotificationSerialNoRow = AbatementGridBindingList(I)
                    ' Row numbers in messages start at 1, so the first row is "Row:1".
                    Dim Src As String = String.Format("Row:{0}", I + 1)
                    ' Exactly 0 and exactly 100 pass.
                    If R.Percent < 0 OrElse R.Percent > 100 Then
                        Errs.Add(New clsValidateInfo(Me, Src, String.Format("Abatement percent {0} of notification {1} serial {2} must be from 0 to 100.", R.Percent, R.Notification, R.SerialNo), ValidationResultType.Error))
                    End If
                    Dim Amounts() As Double = {R.AbtAmountApplicableFirst, R.AbtAmountApplicableSecond, R.AbtAmountApplicableThird, R.AbtAmountApplicableFourth, R.AbtAmountApplicableFifth, R.AbtAmountApplicableSixth}
                    For C As Integer = 0 To 5
                        If Amounts(C) < 0 Then
                            ' The message names the period through ColumnHeader after casting the
                            ' index 0 to 5 to enmRetCol, so the label follows the enum's numeric
                            ' values. A row with negatives in three periods gets three messages.
                            Errs.Add(New clsValidateInfo(Me, Src, String.Format("Abatement amount of {0} cannot be less than zero.", ColumnHeader(CType(C, enmRetCol))), ValidationResultType.Error))
                        End If
                        ' Negative amounts are still added, so they lower the sum checked against
                        ' B1.1.
                        Applicable(C) += Amounts(C)
                    Next
                Next
            End If
            ' The test is strictly greater, so a sum equal to B1.1 passes. Example: rows of 600
            ' and 500 against a gross of 1000 give 1100 and one message for that period.
            Dim Gross() As Double = {ProviderCalculator.B1_1_First, ProviderCalculator.B1_1_Second, ProviderCalculator.B1_1_Third, ProviderCalculator.B1_1_Fourth, ProviderCalculator.B1_1_Fifth, ProviderCalculator.B1_1_Sixth}
            For C As Integer = 0 To 5
                If Applicable(C) > Gross(C) Then
                    Errs.Add(New clsValidateInfo(Me, ColumnHeader(CType(C, enmRetCol)), String.Format("Amounts Rs.{0} on which abatement is claimed exceed the gross amount Rs.{1} (B1.1) of {2}.", Applicable(C), Gross(C), ColumnHeader(CType(C, enmRetCol))), ValidationResultType.Error))
                End If
            Next
            ' Cleared and refilled in place, so code that holds this list keeps seeing the same
            ' object.
            AbateErrorsB1List.Clear()
            For Each E As clsValidateInfo In Errs
                AbateErrorsB1List.Add(E)
            Next
            ' True only when nothing was collected. A throw instead ends at the False after the
            ' catch.
            Return Errs.Count = 0
        Catch ex As Exception
            MessageBox.Show("ValidateAbateCalculationsB1 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Provider side: each row's exemption amount is its applicable value times Percent/100,
    ''' and GrossExcemptionB1* add the rows up per period.
    ''' </summary>
    Public Sub RecalculateExcemptionColsB1()
        ' This flag is separate from the abatement one, so an exemption recalculation can run
        ' while an abatement recalculation is in progress.
        If IsBusyInCalculatingExcColsB1 Then Exit Sub
        IsBusyInCalculatingExcColsB1 = True
        Try
            Dim Sum(6) As Double
            If ExcemptionGridBindingList IsNot Nothing Then
                For Each R As clsNotificationSerialNoRow In ExcemptionGridBindingList
                    ' The provider side uses the row's Percent. RecalculateExcemptionColsB2 uses
                    ' PercentReceiver for the same rows.
                    R.ExcAmountFirst = Math.Round(R.ExcAmountApplicableFirst * R.Percent / 100, 2) : Sum(0) += R.ExcAmountFirst
                    R.ExcAmountSecond = Math.Round(R.ExcAmountApplicableSecond * R.Percent / 100, 2) : Sum(1) += R.ExcAmountSecond
                    R.ExcAmountThird = Math.Round(R.ExcAmountApplicableThird * R.Percent / 100, 2) : Sum(2) += R.ExcAmountThird
                    R.ExcAmountFourth = Math.Round(R.ExcAmountApplicableFourth * R.Percent / 100, 2) : Sum(3) += R.ExcAmountFourth
                    R.ExcAmountFifth = Math.Round(R.ExcAmountApplicableFifth * R.Percent / 100, 2) : Sum(4) += R.ExcAmountFifth
                    R.ExcAmountSixth = Math.Round(R.ExcAmountApplicableSixth * R.Percent / 100, 2) : Sum(5) += R.ExcAmountSixth
                    R.ExcAmountTotal = R.ExcAmountFirst + R.ExcAmountSecond + R.ExcAmountThird + R.ExcAmountFourth + R.ExcAmountFifth + R.ExcAmountSixth
                Next
            End If
            Sum(6) = Sum(0) + Sum(1) + Sum(2) + Sum(3) + Sum(4) + Sum(5)
            m_GrossExcemptionB1First = Sum(0)
            m_GrossExcemptionB1Second = Sum(1)
            m_GrossExcemptionB1Third = Sum(2)
            m_GrossExcemptionB1Fourth = Sum(3)
            m_GrossExcemptionB1Fifth = Sum(4)
            m_GrossExcemptionB1Sixth = Sum(5)
            m_GrossExcemptionB1Total = Sum(6)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB1First"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB1Second"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB1Third"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB1Fourth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB1Fifth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB1Sixth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB1Total"))
        Catch ex As Exception
            MessageBox.Show("RecalculateExcemptionColsB1 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            IsBusyInCalculatingExcColsB1 = False
        End Try
    End Sub

    ''' <summary>
    ''' Checks the exemption rows of the provider side: percents from 0 to 100, no negative amounts, and per
    ''' period the applicable values together not above the gross amount (B1.1). Refills ExcemptionErrorsB1List.
    ''' </summary>
    Public Function ValidateExcemptionCalculationsB1() As Boolean
        Try
            Dim Errs As New List(Of clsValidateInfo)
            Dim Applicable(5) As Double
            If ExcemptionGridBindingList IsNot Nothing Then
                For I As Integer = 0 To ExcemptionGridBindingList.Count - 1
                    Dim R As clsNotificationSerialNoRow = ExcemptionGridBindingList(I)
                    Dim Src As String = String.Format("Row:{0}", I + 1)
                    If R.Percent < 0 OrElse R.Percent > 100 Then
                        Errs.Add(New clsValidateInfo(Me, Src, String.Format("Exemption percent {0} of notification {1} serial {2} must be from 0 to 100.", R.Percent, R.Notification, R.SerialNo), ValidationResultType.Error))
                    End If
                    Dim Amounts() As Double = {R.ExcAmountApplicableFirst, R.ExcAmountApplicableSecond, R.ExcAmountApplicableThird, R.ExcAmountApplicableFourth, R.ExcAmountApplicableFifth, R.ExcAmountApplicableSixth}
                    For C As Integer = 0 To 5
                        If Amounts(C) < 0 Then
                            Errs.Add(New clsValidateInfo(Me, Src, String.Format("Exemption amount of {0} cannot be less than zero.", ColumnHeader(CType(C, enmRetCol))), ValidationResultType.Error))
                        End If
                        Applicable(C) += Amounts(C)
                    Next
                Next
            End If
            ' Both provider validations compare with the same B1.1 figures. Abatement and
            ' exemption amounts are each checked alone, never added together.
            Dim Gross() As Double = {ProviderCalculator.B1_1_First, ProviderCalculator.B1_1_Second, ProviderCalculator.B1_1_Third, ProviderCalculator.B1_1_Fourth, ProviderCalculator.B1_1_Fifth, ProviderCalculator.B1_1_Sixth}
            For C As Integer = 0 To 5
                If Applicable(C) > Gross(C) Then
                    Errs.Add(New clsValidateInfo(Me, ColumnHeader(CType(C, enmRetCol)), String.Format("Amounts Rs.{0} on which exemption is claimed exceed the gross amount Rs.{1} (B1.1) of {2}.", Applicable(C), Gross(C), ColumnHeader(CType(C, enmRetCol))), ValidationResultType.Error))
                End If
            Next
            ExcemptionErrorsB1List.Clear()
            For Each E As clsValidateInfo In Errs
                ExcemptionErrorsB1List.Add(E)
            Next
            Return Errs.Count = 0
        Catch ex As Exception
            MessageBox.Show("ValidateExcemptionCalculationsB1 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Receiver side: each row's abatement amount is its applicable value times Percent/100,
    ''' and GrossAbateB2* add the rows up per period.
    ''' </summary>
    Public Sub RecalculateAbateColsB2()
        ' Works on the same abatement rows as RecalculateAbateColsB1 and with the same Percent,
        ' but reads and writes the B2 fields. Only the exemption rows carry a separate receiver
        ' percent.
        If IsBusyInCalculatingAbtColsB2 Then Exit Sub
        IsBusyInCalculatingAbtColsB2 = True
        Try
            Dim Sum(6) As Double
            If AbatementGridBindingList IsNot Nothing Then
                For Each R As clsNotificationSerialNoRow In AbatementGridBindingList
                    ' Example: a B2 applicable amount of 2000 at 15% gives 300.00 in
                    ' AbtAmountB2First.
                    R.AbtAmountB2First = Math.Round(R.AbtAmountApplicableB2First * R.Percent / 100, 2) : Sum(0) += R.AbtAmountB2First
                    R.AbtAmountB2Second = Math.Round(R.AbtAmountApplicableB2Second * R.Percent / 100, 2) : Sum(1) += R.AbtAmountB2Second
                    R.AbtAmountB2Third = Math.Round(R.AbtAmountApplicableB2Third * R.Percent / 100, 2) : Sum(2) += R.AbtAmountB2Third
                    R.AbtAmountB2Fourth = Math.Round(R.AbtAmountApplicableB2Fourth * R.Percent / 100, 2) : Sum(3) += R.AbtAmountB2Fourth
                    R.AbtAmountB2Fifth = Math.Round(R.AbtAmountApplicableB2Fifth * R.Percent / 100, 2) : Sum(4) += R.AbtAmountB2Fifth
                    R.AbtAmountB2Sixth = Math.Round(R.AbtAmountApplicableB2Sixth * R.Percent / 100, 2) : Sum(5) += R.AbtAmountB2Sixth
                    R.AbtAmountB2Total = R.AbtAmountB2First + R.AbtAmountB2Second + R.AbtAmountB2Third + R.AbtAmountB2Fourth + R.AbtAmountB2Fifth + R.AbtAmountB2Sixth
                Next
            End If
            Sum(6) = Sum(0) + Sum(1) + Sum(2) + Sum(3) + Sum(4) + Sum(5)
            m_GrossAbateB2First = Sum(0)
            m_GrossAbateB2Second = Sum(1)
            m_GrossAbateB2Third = Sum(2)
            m_GrossAbateB2Fourth = Sum(3)
            m_GrossAbateB2Fifth = Sum(4)
            m_GrossAbateB2Sixth = Sum(5)
            m_GrossAbateB2Total = Sum(6)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB2First"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB2Second"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB2Third"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB2Fourth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB2Fifth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB2Sixth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossAbateB2Total"))
        Catch ex As Exception
            MessageBox.Show("RecalculateAbateColsB2 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            IsBusyInCalculatingAbtColsB2 = False
        End Try
    End Sub

    ''' <summary>
    ''' Checks the abatement rows of the receiver side: percents from 0 to 100, no negative amounts, and per
    ''' period the applicable values together not above the gross amount (B2.1). Refills AbateErrorsB2List.
    ''' </summary>
    Public Function ValidateAbateCalculationsB2() As Boolean
        Try
            Dim Errs As New List(Of clsValidateInfo)
            Dim Applicable(5) As Double
            If AbatementGridBindingList IsNot Nothing Then
                For I As Integer = 0 To AbatementGridBindingList.Count - 1
                    Dim R As clsNotificationSerialNoRow = AbatementGridBindingList(I)
                    Dim Src As String = String.Format("Row:{0}", I + 1)
                    ' Checks the same Percent as the provider validation, since abatement rows use
                    ' one percent for both sides.
                    If R.Percent < 0 OrElse R.Percent > 100 Then
                        Errs.Add(New clsValidateInfo(Me, Src, String.Format("Abatement percent {0} of notification {1} serial {2} must be from 0 to 100.", R.Percent, R.Notification, R.SerialNo), ValidationResultType.Error))
                    End If
                    Dim Amounts() As Double = {R.AbtAmountApplicableB2First, R.AbtAmountApplicableB2Second, R.AbtAmountApplicableB2Third, R.AbtAmountApplicableB2Fourth, R.AbtAmountApplicableB2Fifth, R.AbtAmountApplicableB2Sixth}
                    For C As Integer = 0 To 5
                        If Amounts(C) < 0 Then
                            Errs.Add(New clsValidateInfo(Me, Src, String.Format("Abatement amount of {0} cannot be less than zero.", ColumnHeader(CType(C, enmRetCol))), ValidationResultType.Error))
                        End If
                        Applicable(C) += Amounts(C)
                    Next
                Next
            End If
            ' The ceiling here is the receiver calculator's B2.1 figures, not B1.1.
            Dim Gross() As Double = {ReceiverCalculator.B2_1_First, ReceiverCalculator.B2_1_Second, ReceiverCalculator.B2_1_Third, ReceiverCalculator.B2_1_Fourth, ReceiverCalculator.B2_1_Fifth, ReceiverCalculator.B2_1_Sixth}
            For C As Integer = 0 To 5
                If Applicable(C) > Gross(C) Then
                    Errs.Add(New clsValidateInfo(Me, ColumnHeader(CType(C, enmRetCol)), String.Format("Amounts Rs.{0} on which abatement is claimed exceed the gross amount Rs.{1} (B2.1) of {2}.", Applicable(C), Gross(C), ColumnHeader(CType(C, enmRetCol))), ValidationResultType.Error))
                End If
            Next
            AbateErrorsB2List.Clear()
            For Each E As clsValidateInfo In Errs
                AbateErrorsB2List.Add(E)
            Next
            Return Errs.Count = 0
        Catch ex As Exception
            MessageBox.Show("ValidateAbateCalculationsB2 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Receiver side: each row's exemption amount is its applicable value times PercentReceiver/100,
    ''' and GrossExcemptionB2* add the rows up per period.
    ''' </summary>
    Public Sub RecalculateExcemptionColsB2()
        ' This one also has its own flag, so each of the four recalculations guards only against
        ' itself.
        If IsBusyInCalculatingExcColsB2 Then Exit Sub
        IsBusyInCalculatingExcColsB2 = True
        Try
            Dim Sum(6) As Double
            If ExcemptionGridBindingList IsNot Nothing Then
                For Each R As clsNotificationSerialNoRow In ExcemptionGridBindingList
                    ' Example: a B2 applicable amount of 2000 at PercentReceiver 25 gives 500.00.
                    ' The row's provider Percent has no effect here.
                    R.ExcAmountB2First = Math.Round(R.ExcAmountApplicableB2First * R.PercentReceiver / 100, 2) : Sum(0) += R.ExcAmountB2First
                    R.ExcAmountB2Second = Math.Round(R.ExcAmountApplicableB2Second * R.PercentReceiver / 100, 2) : Sum(1) += R.ExcAmountB2Second
                    R.ExcAmountB2Third = Math.Round(R.ExcAmountApplicableB2Third * R.PercentReceiver / 100, 2) : Sum(2) += R.ExcAmountB2Third
                    R.ExcAmountB2Fourth = Math.Round(R.ExcAmountApplicableB2Fourth * R.PercentReceiver / 100, 2) : Sum(3) += R.ExcAmountB2Fourth
                    R.ExcAmountB2Fifth = Math.Round(R.ExcAmountApplicableB2Fifth * R.PercentReceiver / 100, 2) : Sum(4) += R.ExcAmountB2Fifth
                    R.ExcAmountB2Sixth = Math.Round(R.ExcAmountApplicableB2Sixth * R.PercentReceiver / 100, 2) : Sum(5) += R.ExcAmountB2Sixth
                    R.ExcAmountB2Total = R.ExcAmountB2First + R.ExcAmountB2Second + R.ExcAmountB2Third + R.ExcAmountB2Fourth + R.ExcAmountB2Fifth + R.ExcAmountB2Sixth
                Next
            End If
            Sum(6) = Sum(0) + Sum(1) + Sum(2) + Sum(3) + Sum(4) + Sum(5)
            m_GrossExcemptionB2First = Sum(0)
            m_GrossExcemptionB2Second = Sum(1)
            m_GrossExcemptionB2Third = Sum(2)
            m_GrossExcemptionB2Fourth = Sum(3)
            m_GrossExcemptionB2Fifth = Sum(4)
            m_GrossExcemptionB2Sixth = Sum(5)
            m_GrossExcemptionB2Total = Sum(6)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB2First"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB2Second"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB2Third"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB2Fourth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB2Fifth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB2Sixth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("GrossExcemptionB2Total"))
        Catch ex As Exception
            MessageBox.Show("RecalculateExcemptionColsB2 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            IsBusyInCalculatingExcColsB2 = False
        End Try
    End Sub

    ''' <summary>
    ''' Checks the exemption rows of the receiver side: percents from 0 to 100, no negative amounts, and per
    ''' period the applicable values together not above the gross amount (B2.1). Refills ExcemptionErrorsB2List.
    ''' </summary>
    Public Function ValidateExcemptionCalculationsB2() As Boolean
        Try
            Dim Errs As New List(Of clsValidateInfo)
            Dim Applicable(5) As Double
            If ExcemptionGridBindingList IsNot Nothing Then
                For I As Integer = 0 To ExcemptionGridBindingList.Count - 1
                    Dim R As clsNotificationSerialNoRow = ExcemptionGridBindingList(I)
                    Dim Src As String = String.Format("Row:{0}", I + 1)
                    ' Checks PercentReceiver, the percent the receiver exemption amounts use, and
                    ' puts that value in the message.
                    If R.PercentReceiver < 0 OrElse R.PercentReceiver > 100 Then
                        Errs.Add(New clsValidateInfo(Me, Src, String.Format("Exemption percent {0} of notification {1} serial {2} must be from 0 to 100.", R.PercentReceiver, R.Notification, R.SerialNo), ValidationResultType.Error))
                    End If
                    Dim Amounts() As Double = {R.ExcAmountApplicableB2First, R.ExcAmountApplicableB2Second, R.ExcAmountApplicableB2Third, R.ExcAmountApplicableB2Fourth, R.ExcAmountApplicableB2Fifth, R.ExcAmountApplicableB2Sixth}
                    For C As Integer = 0 To 5
                        If Amounts(C) < 0 Then
                            Errs.Add(New clsValidateInfo(Me, Src, String.Format("Exemption amount of {0} cannot be less than zero.", ColumnHeader(CType(C, enmRetCol))), ValidationResultType.Error))
                        End If
                        Applicable(C) += Amounts(C)
                    Next
                Next
            End If
            Dim Gross() As Double = {ReceiverCalculator.B2_1_First, ReceiverCalculator.B2_1_Second, ReceiverCalculator.B2_1_Third, ReceiverCalculator.B2_1_Fourth, ReceiverCalculator.B2_1_Fifth, ReceiverCalculator.B2_1_Sixth}
            For C As Integer = 0 To 5
                If Applicable(C) > Gross(C) Then
                    Errs.Add(New clsValidateInfo(Me, ColumnHeader(CType(C, enmRetCol)), String.Format("Amounts Rs.{0} on which exemption is claimed exceed the gross amount Rs.{1} (B2.1) of {2}.", Applicable(C), Gross(C), ColumnHeader(CType(C, enmRetCol))), ValidationResultType.Error))
                End If
            Next
            ExcemptionErrorsB2List.Clear()
            For Each E As clsValidateInfo In Errs
                ExcemptionErrorsB2List.Add(E)
            Next
            Return Errs.Count = 0
        Catch ex As Exception
            MessageBox.Show("ValidateExcemptionCalculationsB2 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return False
    End Function

    ''' <summary>Copies the calculator's GrossAbateB1 figures into B1.11 of the service.</summary>
    Public Sub FetchProviderAbatementsFromCalculator()
        ' Recalculates first so the copied figures are current. Only the six period figures go to
        ' the calculator; the gross total is not copied.
        Try
            ' If a recalculation is already running, this call returns at once, and the gross
            ' figures from the last finished run are copied.
            RecalculateAbateColsB1()
            ' A Nothing ProviderCalculator throws here, after the recalculation has already
            ' updated the rows and the gross figures.
            With ProviderCalculator
                .B1_11_First = GrossAbateB1First
                .B1_11_Second = GrossAbateB1Second
                .B1_11_Third = GrossAbateB1Third
                .B1_11_Fourth = GrossAbateB1Fourth
                .B1_11_Fifth = GrossAbateB1Fifth
                .B1_11_Sixth = GrossAbateB1Sixth
            End With
        Catch ex As Exception
            MessageBox.Show("FetchProviderAbatementsFromCalculator " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Copies the calculator's GrossExcemptionB1 figures into B1.9 of the service.</summary>
    Public Sub FetchProviderExcemptionsFromCalculator()
        Try
            RecalculateExcemptionColsB1()
            With ProviderCalculator
                .B1_9_First = GrossExcemptionB1First
                .B1_9_Second = GrossExcemptionB1Second
                .B1_9_Third = GrossExcemptionB1Third
                .B1_9_Fourth = GrossExcemptionB1Fourth
                .B1_9_Fifth = GrossExcemptionB1Fifth
                .B1_9_Sixth = GrossExcemptionB1Sixth
            End With
        Catch ex As Exception
            MessageBox.Show("FetchProviderExcemptionsFromCalculator " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Copies the calculator's GrossAbateB2 figures into B2.11 of the service.</summary>
    Public Sub FetchReceiverAbatementsFromCalculator()
        Try
            ' Receiver abatements go to B2.11 and receiver exemptions to B2.9, matching B1.11 and
            ' B1.9 on the provider side.
            RecalculateAbateColsB2()
            With ReceiverCalculator
                .B2_11_First = GrossAbateB2First
                .B2_11_Second = GrossAbateB2Second
                .B2_11_Third = GrossAbateB2Third
                .B2_11_Fourth = GrossAbateB2Fourth
                .B2_11_Fifth = GrossAbateB2Fifth
                .B2_11_Sixth = GrossAbateB2Sixth
            End With
        Catch ex As Exception
            MessageBox.Show("FetchReceiverAbatementsFromCalculator " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Copies the calculator's GrossExcemptionB2 figures into B2.9 of the service.</summary>
    Public Sub FetchReceiverExcemptionsFromCalculator()
        Try
            RecalculateExcemptionColsB2()
            With ReceiverCalculator
                .B2_9_First = GrossExcemptionB2First
                .B2_9_Second = GrossExcemptionB2Second
                .B2_9_Third = GrossExcemptionB2Third
                .B2_9_Fourth = GrossExcemptionB2Fourth
                .B2_9_Fifth = GrossExcemptionB2Fifth
                .B2_9_Sixth = GrossExcemptionB2Sixth
            End With
        Catch ex As Exception
            MessageBox.Show("FetchReceiverExcemptionsFromCalculator " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

#Region "Validate"

    ''' <summary>
    ''' Checks the service entry (Part A 2): a service must be chosen, A10.1 to A10.4 answered Yes or No, at least one
    ''' of A10.1 and A10.2 Yes, the reverse charge percents given where partial reverse charge is Yes, and the
    ''' notification and order lists filled where A11.1, A12.1 and A13.1 are Yes. Refills ErrorMessages and
    ''' WarningMessages; True when no error was found.
    ''' </summary>
    Friend Function Validate() As Boolean
        ' Messages are gathered locally, and the two shared lists are refilled only at the end, so
        ' an exception leaves the earlier messages in place.
        Try
            Dim Errs As New List(Of clsValidateInfo)
            Dim Warns As New List(Of clsValidateInfo)
            ' Svc begins with a new line and names the service. Most messages end with it, which
            ' puts the service name on a line of its own.
            Dim Svc As String = String.Format("{0}Service: {1}", Environment.NewLine, ServiceName)

            ' Nothing and "" both count as no service chosen. This message carries no service
            ' name.
            If String.IsNullOrEmpty(ServiceName) Then
                Errs.Add(New clsValidateInfo(Me, "Part A 2", "Please select the taxable service.", ValidationResultType.Error))
            End If
            ' Nothing, or any text other than Yes or No, fails. The source is built from the
            ' index, so an unanswered A10_3 gives the source "A10.3".
            Dim Answers() As String = {A10_1, A10_2, A10_3, A10_4}
            For I As Integer = 0 To Answers.Length - 1
                If Answers(I) <> Yes AndAlso Answers(I) <> No Then
                    Errs.Add(New clsValidateInfo(Me, String.Format("A10.{0}", I + 1), String.Format("Please select Yes or No in A10.{0}.{1}", I + 1, Svc), ValidationResultType.Error))
                End If
            Next
            ' Fires only when both answers are exactly No. If either is unanswered, only the check
            ' above reports it.
            If A10_1 = No AndAlso A10_2 = No Then
                Errs.Add(New clsValidateInfo(Me, "A10.1", "Select 'Yes' in A10.1 (service provider) or in A10.2 (service receiver liable to pay service tax)." & Svc, ValidationResultType.Error))
            End If
            ' ReversePercent gives 0 when there is no number, so an empty A10.5, a comment-only
            ' entry or "0 [x]" all fail here.
            If A10_3 = Yes AndAlso ReversePercent(A10_5) <= 0 Then
                Errs.Add(New clsValidateInfo(Me, "A10.5", "Please select the percentage of service tax payable by the service provider in A10.5." & Svc, ValidationResultType.Error))
            End If
            If A10_4 = Yes AndAlso ReversePercent(A10_6) <= 0 Then
                Errs.Add(New clsValidateInfo(Me, "A10.6", "Please select the percentage of service tax payable by the service receiver in A10.6." & Svc, ValidationResultType.Error))
            End If
            ' A Nothing list counts the same as an empty one.
            If A11_1 = Yes AndAlso (ExcemptionGridBindingList Is Nothing OrElse ExcemptionGridBindingList.Count = 0) Then
                Errs.Add(New clsValidateInfo(Me, "A11.1", "Please enter the exemption notification(s) availed, or select 'No' in A11.1." & Svc, ValidationResultType.Error))
            End If
            If A12_1 = Yes AndAlso (AbatementGridBindingList Is Nothing OrElse AbatementGridBindingList.Count = 0) Then
                Errs.Add(New clsValidateInfo(Me, "A12.1", "Please enter the abatement notification(s) availed, or select 'No' in A12.1." & Svc, ValidationResultType.Error))
            End If
            If A13_1 = Yes Then
                If ProvisionalOrderBindingList Is Nothing OrElse ProvisionalOrderBindingList.Count = 0 Then
                    Errs.Add(New clsValidateInfo(Me, "A13.1", "Please enter the provisional assessment order number(s), or select 'No' in A13.1." & Svc, ValidationResultType.Error))
                Else
                    For I As Integer = 0 To ProvisionalOrderBindingList.Count - 1
                        Dim Row As clsProvisionalAssessmentRow = ProvisionalOrderBindingList(I)
                        ' Row.Validate is called before that row's ErrorMessages are read.
                        Row.Validate()
                        For Each Info As clsValidateInfo In Row.ErrorMessages
                            Dim Copy = Info.Copy
                            ' The copy's source gains the row number and section. Example: a
                            ' message with source "Order No" from the second row becomes "Row:2-
                            ' A13.1 Order No".
                            Copy.Source = String.Format("Row:{0}- A13.1 {1}", I + 1, Copy.Source)
                            ' Only Error results go to Errs. Every other result type, warnings
                            ' included, goes to Warns.
                            If Copy.ResultType = ValidationResultType.Error Then Errs.Add(Copy) Else Warns.Add(Copy)
                        Next
                    Next
                End If
            End If

            ErrorMessages.Clear()
            For Each E As clsValidateInfo In Errs
                ErrorMessages.Add(E)
            Next
            WarningMessages.Clear()
            For Each W As clsValidateInfo In Warns
                WarningMessages.Add(W)
            Next
            ' Warnings never make the result False.
            Return Errs.Count = 0
        Catch ex As Exception
            MessageBox.Show("Validate ServicePart " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' HTML explanation for the abatement calculator: each abatement and exemption row with its percents and the
    ''' amounts of both sides, then the gross figures.
    ''' </summary>
    Public Function getNotHtmlInfo() As String
        ' On an exception the text built so far is returned, so a partly written table can come
        ' back.
        Dim sb As New System.Text.StringBuilder
        Try
            ' Text from the service and the rows is HTML-encoded after Nothing is turned into "".
            ' Numbers are inserted through format strings.
            sb.AppendFormat("<h3>{0}</h3>", System.Net.WebUtility.HtmlEncode(If(ServiceName, "")))
            sb.Append("<table style='border: thin #800000 solid;width: 100%;'><tr><th>Notification</th><th>Serial No</th><th>%</th><th>Provider (B1)<br />Value&times;%</th><th>Receiver %</th><th>Receiver (B2)<br />Value&times;%</th></tr>")
            If AbatementGridBindingList IsNot Nothing Then
                For Each R As clsNotificationSerialNoRow In AbatementGridBindingList
                    ' In abatement rows the receiver % cell repeats Percent ({2}), because both
                    ' sides of an abatement row use that one percent. N2 writes two decimals with
                    ' the current culture's separators.
                    sb.AppendFormat("<tr><td>Abatement {0}</td><td>{1}</td><td>{2}</td><td>{3:N2}&times;{2}% = {4:N2}</td><td>{2}</td><td>{5:N2}&times;{2}% = {6:N2}</td></tr>",
                                    System.Net.WebUtility.HtmlEncode(If(R.Notification, "")), System.Net.WebUtility.HtmlEncode(If(R.SerialNo, "")), R.Percent, R.AbtAmountApplicableTotal, R.AbtAmountTotal, R.AbtAmountApplicableB2Total, R.AbtAmountB2Total)
                Next
            End If
            If ExcemptionGridBindingList IsNot Nothing Then
                For Each R As clsNotificationSerialNoRow In ExcemptionGridBindingList
                    ' Exemption rows show PercentReceiver ({5}) in the receiver cells, matching
                    ' RecalculateExcemptionColsB2.
                    sb.AppendFormat("<tr><td>Exemption {0}</td><td>{1}</td><td>{2}</td><td>{3:N2}&times;{2}% = {4:N2}</td><td>{5}</td><td>{6:N2}&times;{5}% = {7:N2}</td></tr>",
                                    System.Net.WebUtility.HtmlEncode(If(R.Notification, "")), System.Net.WebUtility.HtmlEncode(If(R.SerialNo, "")), R.Percent, R.ExcAmountApplicableTotal, R.ExcAmountTotal, R.PercentReceiver, R.ExcAmountApplicableB2Total, R.ExcAmountB2Total)
                Next
            End If
            ' The gross figures are used as last computed by the Recalculate methods. Nothing here
            ' recomputes them, so they can lag behind edited rows.
            sb.AppendFormat("<tr><td colspan='3'><b>Abatement</b></td><td><b>{0:N2}</b></td><td></td><td><b>{1:N2}</b></td></tr>", GrossAbateB1Total, GrossAbateB2Total)
            sb.AppendFormat("<tr><td colspan='3'><b>Exemption</b></td><td><b>{0:N2}</b></td><td></td><td><b>{1:N2}</b></td></tr></table>", GrossExcemptionB1Total, GrossExcemptionB2Total)
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("Src: getNotHtmlInfo" & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        Return sb.ToString
    End Function

#End Region

#Region "XML getters"

    Friend Function V4_getProviderUnder68_1() As V4.AT_BOOLEAN
        ' Exactly Yes gives Yes, and No, Nothing or any other text gives No. Every V4_, V5_ and
        ' V6_ yes/no getter below follows this rule.
        Return If(A10_1 = Yes, V4.AT_BOOLEAN.Yes, V4.AT_BOOLEAN.No)
    End Function
    Friend Function V4_getProviderPartialReverse() As V4.AT_BOOLEAN
        Return If(A10_3 = Yes, V4.AT_BOOLEAN.Yes, V4.AT_BOOLEAN.No)
    End Function
    ''' <summary>The A10.5 percent under partial reverse charge, else empty.</summary>
    Friend Function V4_getProviderPercentage() As String
        ' InvariantCulture keeps the dot as decimal separator on any machine. Example: A10_3 Yes
        ' with A10_5 "50 [x]" gives "50", and A10_3 No gives "".
        Return If(A10_3 = Yes, ReversePercent(A10_5).ToString(Globalization.CultureInfo.InvariantCulture), String.Empty)
    End Function
    Friend Function V4_getReceiverUnder68_1() As V4.AT_BOOLEAN
        Return If(A10_2 = Yes, V4.AT_BOOLEAN.Yes, V4.AT_BOOLEAN.No)
    End Function
    Friend Function V4_getReceiverPartialReverse() As V4.AT_BOOLEAN
        Return If(A10_4 = Yes, V4.AT_BOOLEAN.Yes, V4.AT_BOOLEAN.No)
    End Function
    Friend Function V4_getReceiverPercentage() As String
        ' The same rule for A10.6, governed by A10_4 rather than A10_3.
        Return If(A10_4 = Yes, ReversePercent(A10_6).ToString(Globalization.CultureInfo.InvariantCulture), String.Empty)
    End Function
    Friend Function V4_getBenefitExcemption() As V4.AT_BOOLEAN
        Return If(A11_1 = Yes, V4.AT_BOOLEAN.Yes, V4.AT_BOOLEAN.No)
    End Function
    ''' <summary>Notification and serial number of each exemption row; none unless A11.1 is Yes.</summary>
    Friend Function V4_getExemptionNotifications() As V4.ENOTIFICATIONNUMBERDET()
        ' Returns an empty array, never Nothing, when A11.1 is not Yes or the list is Nothing or
        ' empty.
        Dim lst As New List(Of V4.ENOTIFICATIONNUMBERDET)
        If A11_1 = Yes AndAlso ExcemptionGridBindingList IsNot Nothing Then
            For Each R As clsNotificationSerialNoRow In ExcemptionGridBindingList
                ' Notification and serial number are copied as they stand, in grid order.
                lst.Add(New V4.ENOTIFICATIONNUMBERDET With {.NOTIFICATIONNUMBER = R.Notification, .NOTIFICATIONSNO = R.SerialNo})
            Next
        End If
        Return lst.ToArray
    End Function
    Friend Function V4_getAbatementClaimed() As V4.AT_BOOLEAN
        Return If(A12_1 = Yes, V4.AT_BOOLEAN.Yes, V4.AT_BOOLEAN.No)
    End Function
    Friend Function V4_getAbatementNotifications() As V4.ABTNOTIFICATIONNUMBERDET()
        Dim lst As New List(Of V4.ABTNOTIFICATIONNUMBERDET)
        ' The same rule as the exemption notifications, here governed by A12_1 and the abatement
        ' rows.
        If A12_1 = Yes AndAlso AbatementGridBindingList IsNot Nothing Then
            For Each R As clsNotificationSerialNoRow In AbatementGridBindingList
                lst.Add(New V4.ABTNOTIFICATIONNUMBERDET With {.NOTIFICATIONABTNUMBER = R.Notification, .NOTIFICATIONABTSNO = R.SerialNo})
            Next
        End If
        Return lst.ToArray
    End Function
    Friend Function V4_getProvisionallyAssessed() As V4.AT_BOOLEAN
        Return If(A13_1 = Yes, V4.AT_BOOLEAN.Yes, V4.AT_BOOLEAN.No)
    End Function
    ''' <summary>Order numbers and dates (dd/MM/yyyy) of the provisional assessment rows, comma separated; Nothing unless A13.1 is Yes.</summary>
    Friend Function V4_getProvisionalAssOrder() As V4.PAORDERNOS
        ' Returns Nothing, rather than an object with empty strings, when there is nothing to
        ' report.
        If A13_1 <> Yes OrElse ProvisionalOrderBindingList Is Nothing OrElse ProvisionalOrderBindingList.Count = 0 Then Return Nothing
        Dim Nos As New List(Of String)
        Dim Dates As New List(Of String)
        For Each R As clsProvisionalAssessmentRow In ProvisionalOrderBindingList
            Nos.Add(R.OrderNo)
            ' Day and month are padded to two digits and the year to four, giving dd/MM/yyyy
            ' whatever the machine's culture.
            Dates.Add(String.Format("{0}/{1}/{2}", R.OrderDate.Day.ToString.PadLeft(2, "0"c), R.OrderDate.Month.ToString.PadLeft(2, "0"c), R.OrderDate.Year.ToString.PadLeft(4, "0"c)))
        Next
        ' Numbers and dates are joined in the same row order, so the n-th order number and the
        ' n-th date belong together.
        Return New V4.PAORDERNOS With {.PAORDERNO = String.Join(",", Nos), .PAORDERDATE = String.Join(",", Dates)}
    End Function

    Friend Function V5_getProviderUnder68_1() As V5.AT_BOOLEAN
        ' The V5_ getters repeat the V4_ logic exactly and differ only in the types they return.
        Return If(A10_1 = Yes, V5.AT_BOOLEAN.Yes, V5.AT_BOOLEAN.No)
    End Function
    Friend Function V5_getProviderPartialReverse() As V5.AT_BOOLEAN
        Return If(A10_3 = Yes, V5.AT_BOOLEAN.Yes, V5.AT_BOOLEAN.No)
    End Function
    ''' <summary>The A10.5 percent under partial reverse charge, else empty.</summary>
    Friend Function V5_getProviderPercentage() As String
        Return If(A10_3 = Yes, ReversePercent(A10_5).ToString(Globalization.CultureInfo.InvariantCulture), String.Empty)
    End Function
    Friend Function V5_getReceiverUnder68_1() As V5.AT_BOOLEAN
        Return If(A10_2 = Yes, V5.AT_BOOLEAN.Yes, V5.AT_BOOLEAN.No)
    End Function
    Friend Function V5_getReceiverPartialReverse() As V5.AT_BOOLEAN
        Return If(A10_4 = Yes, V5.AT_BOOLEAN.Yes, V5.AT_BOOLEAN.No)
    End Function
    Friend Function V5_getReceiverPercentage() As String
        Return If(A10_4 = Yes, ReversePercent(A10_6).ToString(Globalization.CultureInfo.InvariantCulture), String.Empty)
    End Function
    Friend Function V5_getBenefitExcemption() As V5.AT_BOOLEAN
        Return If(A11_1 = Yes, V5.AT_BOOLEAN.Yes, V5.AT_BOOLEAN.No)
    End Function
    ''' <summary>Notification and serial number of each exemption row; none unless A11.1 is Yes.</summary>
    Friend Function V5_getExemptionNotifications() As V5.ENOTIFICATIONNUMBERDET()
        Dim lst As New List(Of V5.ENOTIFICATIONNUMBERDET)
        If A11_1 = Yes AndAlso ExcemptionGridBindingList IsNot Nothing Then
            For Each R As clsNotificationSerialNoRow In ExcemptionGridBindingList
                lst.Add(New V5.ENOTIFICATIONNUMBERDET With {.NOTIFICATIONNUMBER = R.Notification, .NOTIFICATIONSNO = R.SerialNo})
            Next
        End If
        Return lst.ToArray
    End Function
    Friend Function V5_getAbatementClaimed() As V5.AT_BOOLEAN
        Return If(A12_1 = Yes, V5.AT_BOOLEAN.Yes, V5.AT_BOOLEAN.No)
    End Function
    Friend Function V5_getAbatementNotifications() As V5.ABTNOTIFICATIONNUMBERDET()
        Dim lst As New List(Of V5.ABTNOTIFICATIONNUMBERDET)
        If A12_1 = Yes AndAlso AbatementGridBindingList IsNot Nothing Then
            For Each R As clsNotificationSerialNoRow In AbatementGridBindingList
                lst.Add(New V5.ABTNOTIFICATIONNUMBERDET With {.NOTIFICATIONABTNUMBER = R.Notification, .NOTIFICATIONABTSNO = R.SerialNo})
            Next
        End If
        Return lst.ToArray
    End Function
    Friend Function V5_getProvisionallyAssessed() As V5.AT_BOOLEAN
        Return If(A13_1 = Yes, V5.AT_BOOLEAN.Yes, V5.AT_BOOLEAN.No)
    End Function
    ''' <summary>Order numbers and dates (dd/MM/yyyy) of the provisional assessment rows, comma separated; Nothing unless A13.1 is Yes.</summary>
    Friend Function V5_getProvisionalAssOrder() As V5.PAORDERNOS
        ' As in the V4_ form, an empty result is Nothing, and rows exist only while A13.1 is Yes.
        If A13_1 <> Yes OrElse ProvisionalOrderBindingList Is Nothing OrElse ProvisionalOrderBindingList.Count = 0 Then Return Nothing
        Dim Nos As New List(Of String)
        Dim Dates As New List(Of String)
        For Each R As clsProvisionalAssessmentRow In ProvisionalOrderBindingList
            Nos.Add(R.OrderNo)
            Dates.Add(String.Format("{0}/{1}/{2}", R.OrderDate.Day.ToString.PadLeft(2, "0"c), R.OrderDate.Month.ToString.PadLeft(2, "0"c), R.OrderDate.Year.ToString.PadLeft(4, "0"c)))
        Next
        Return New V5.PAORDERNOS With {.PAORDERNO = String.Join(",", Nos), .PAORDERDATE = String.Join(",", Dates)}
    End Function

    Friend Function V6_getProviderUnder68_1() As V6.AT_BOOLEAN
        ' The V6_ getters hold the same logic again. A change to any answer rule has to be made in
        ' all three sets to keep the outputs alike.
        Return If(A10_1 = Yes, V6.AT_BOOLEAN.Yes, V6.AT_BOOLEAN.No)
    End Function
    Friend Function V6_getProviderPartialReverse() As V6.AT_BOOLEAN
        Return If(A10_3 = Yes, V6.AT_BOOLEAN.Yes, V6.AT_BOOLEAN.No)
    End Function
    ''' <summary>The A10.5 percent under partial reverse charge, else empty.</summary>
    Friend Function V6_getProviderPercentage() As String
        Return If(A10_3 = Yes, ReversePercent(A10_5).ToString(Globalization.CultureInfo.InvariantCulture), String.Empty)
    End Function
    Friend Function V6_getReceiverUnder68_1() As V6.AT_BOOLEAN
        Return If(A10_2 = Yes, V6.AT_BOOLEAN.Yes, V6.AT_BOOLEAN.No)
    End Function
    Friend Function V6_getReceiverPartialReverse() As V6.AT_BOOLEAN
        Return If(A10_4 = Yes, V6.AT_BOOLEAN.Yes, V6.AT_BOOLEAN.No)
    End Function
    Friend Function V6_getReceiverPercentage() As String
        Return If(A10_4 = Yes, ReversePercent(A10_6).ToString(Globalization.CultureInfo.InvariantCulture), String.Empty)
    End Function
    Friend Function V6_getBenefitExcemption() As V6.AT_BOOLEAN
        Return If(A11_1 = Yes, V6.AT_BOOLEAN.Yes, V6.AT_BOOLEAN.No)
    End Function
    ''' <summary>Notification and serial number of each exemption row; none unless A11.1 is Yes.</summary>
    Friend Function V6_getExemptionNotifications() As V6.ENOTIFICATIONNUMBERDET()
        Dim lst As New List(Of V6.ENOTIFICATIONNUMBERDET)
        If A11_1 = Yes AndAlso ExcemptionGridBindingList IsNot Nothing Then
            For Each R As clsNotificationSerialNoRow In ExcemptionGridBindingList
                lst.Add(New V6.ENOTIFICATIONNUMBERDET With {.NOTIFICATIONNUMBER = R.Notification, .NOTIFICATIONSNO = R.SerialNo})
            Next
        End If
        Return lst.ToArray
    End Function
    Friend Function V6_getAbatementClaimed() As V6.AT_BOOLEAN
        Return If(A12_1 = Yes, V6.AT_BOOLEAN.Yes, V6.AT_BOOLEAN.No)
    End Function
    Friend Function V6_getAbatementNotifications() As V6.ABTNOTIFICATIONNUMBERDET()
        Dim lst As New List(Of V6.ABTNOTIFICATIONNUMBERDET)
        If A12_1 = Yes AndAlso AbatementGridBindingList IsNot Nothing Then
            For Each R As clsNotificationSerialNoRow In AbatementGridBindingList
                lst.Add(New V6.ABTNOTIFICATIONNUMBERDET With {.NOTIFICATIONABTNUMBER = R.Notification, .NOTIFICATIONABTSNO = R.SerialNo})
            Next
        End If
        Return lst.ToArray
    End Function
    Friend Function V6_getProvisionallyAssessed() As V6.AT_BOOLEAN
        Return If(A13_1 = Yes, V6.AT_BOOLEAN.Yes, V6.AT_BOOLEAN.No)
    End Function
    ''' <summary>Order numbers and dates (dd/MM/yyyy) of the provisional assessment rows, comma separated; Nothing unless A13.1 is Yes.</summary>
    Friend Function V6_getProvisionalAssOrder() As V6.PAORDERNOS
        ' Nothing when A13.1 is not Yes or no rows exist, as in the V4_ and V5_ forms.
        If A13_1 <> Yes OrElse ProvisionalOrderBindingList Is Nothing OrElse ProvisionalOrderBindingList.Count = 0 Then Return Nothing
        Dim Nos As New List(Of String)
        Dim Dates As New List(Of String)
        For Each R As clsProvisionalAssessmentRow In ProvisionalOrderBindingList
            Nos.Add(R.OrderNo)
            Dates.Add(String.Format("{0}/{1}/{2}", R.OrderDate.Day.ToString.PadLeft(2, "0"c), R.OrderDate.Month.ToString.PadLeft(2, "0"c), R.OrderDate.Year.ToString.PadLeft(4, "0"c)))
        Next
        ' The same comma-joined order numbers and dd/MM/yyyy dates as the other two forms, paired
        ' by row order.
        Return New V6.PAORDERNOS With {.PAORDERNO = String.Join(",", Nos), .PAORDERDATE = String.Join(",", Dates)}
    End Function

#End Region

End Class
