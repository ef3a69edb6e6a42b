#Region "Imports"
Imports System.ComponentModel
#End Region

Partial Public Class clsServicePart

    Public Const Yes = "Yes"
    Public Const No = "No"

    Private _A10_5 As String
    Private _A10_6 As String

    ''' <summary>
    ''' To be invoked after reading ReverseChargesTables tables
    ''' </summary>
    Friend Function UpdateA10_6List() As Boolean
        ' Adds one entry to A10_6List for each receiver row of this service. Entries already in
        ' the list are kept, and duplicates are skipped, so calling this again only adds new
        ' values. Returns False after showing the message if anything throws.
        Try
            Dim dv = _ReverseChargesTables.Tables("Receiver").DefaultView
            ' ServiceID is put into the filter without quotes, so the filter compares it as a
            ' number. Rows for other services are hidden, and ToTable copies only the visible
            ' rows.
            dv.RowFilter = String.Format("ServiceID={0}", ServiceID)

            For Each r As DataRow In dv.ToTable.Rows
                With A10_6List
                    ' Val reads the leading number and gives 0 for empty or non-numeric text, and
                    ' "F0" writes it without decimals. For example, ReverseCharge 50 with Comment
                    ' "x" gives "50 [x]".
                    Dim Line As String = Val(r("ReverseCharge")).ToString("F0")
                    If Not Trim(r("Comment")) = "" Then
                        Line &= String.Format(" [{0}]", r("Comment").ToString.Trim)
                    End If
                    ' Only a bare "0" is skipped. A zero with a comment, such as "0 [x]", is still
                    ' added.
                    If Line = "0" OrElse (.Contains(Line)) Then
                    Else
                        .Add(Line)
                    End If
                End With
            Next
            Return True
        Catch ex As Exception
            MessageBox.Show("04021228A " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    Public Property A10_6() As String
        Get
            Return _A10_6
        End Get
        Set(ByVal value As String)
            ' VB compares Nothing and "" as equal, so changing between them raises no event and
            ' leaves the calculator as it is.
            If Not _A10_6 = value Then
                _A10_6 = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A10_6"))
                Dim S As String = _A10_6
                ' Drops the bracketed comment that UpdateA10_6List appends, so "50 [x]" becomes
                ' "50" and the receiver calculator gets 50. Any text that is not numeric gives 0.
                If S.Contains("[") Then
                    S = S.Substring(0, S.IndexOf("[")).Trim
                End If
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
                ProviderCalculator.NotLargeTaxPayer = Not _A11_1ListEnabled
            End If
            If ReceiverCalculator IsNot Nothing Then
                ReceiverCalculator.NotLargeTaxPayer = Not _A11_1ListEnabled
            End If
        End Set
    End Property

    Friend Function RemoveExcemptionNotSlnosIfUnwanted() As Boolean
        Try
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

    Private WithEvents _ExcemptionGridBindingList As System.ComponentModel.BindingList(Of clsNotificationSerialNoRow)
    Public Property ExcemptionGridBindingList() As System.ComponentModel.BindingList(Of clsNotificationSerialNoRow)
        Get
            Return _ExcemptionGridBindingList
        End Get
        Set(ByVal value As System.ComponentModel.BindingList(Of clsNotificationSerialNoRow))
            _ExcemptionGridBindingList = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ExcemptionGridBindingList"))
        End Set
    End Property

    Friend Sub TryFillProviderReversePercentInExcemptionNotSlnos()
        Try
            Dim Percent As Decimal
            If IsNumeric(_A10_5) Then
                Percent = Val(_A10_5)
            End If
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

    Friend Sub TryFillReceiverReversePercentInExcemptionNotSlnos()
        Try
            Dim Percent As Decimal
            If IsNumeric(_A10_6) Then
                Percent = Val(_A10_6)
            End If
            For Each R In ExcemptionGridBindingList
                ' Percent is read from the whole stored A10_6 text, with any bracketed comment
                ' still attached.
                R.ChangePercents(-1, Percent, True, False)
            Next
        Catch ex As Exception
            MessageBox.Show("Fill Receiver Reverse% ExcemptionNotSlnos " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private _A12_1 As String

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

    Public Property A12_1ListEnabled() As Boolean
        Get
            Return _A12_1ListEnabled
        End Get
        Set(ByVal value As Boolean)
            _A12_1ListEnabled = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A12_1ListEnabled"))
        End Set
    End Property

    Friend Function RemoveAbatementNotSlnosIfUnwanted() As Boolean
        Try
            If _A12_1ListEnabled = False Then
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

    Public Property A13_1ListEnabled() As Boolean
        Get
            Return _A13_1ListEnabled
        End Get
        Set(ByVal value As Boolean)
            _A13_1ListEnabled = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("A13_1ListEnabled"))
        End Set
    End Property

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
                If ReturnPeriod = enmST_Return_Period.April_September Then
                    Select Case Col
                        Case enmRetCol.A : Return "April"
                        Case enmRetCol.B : Return "May"
                        Case enmRetCol.C : Return "June"
                        Case enmRetCol.D : Return "July"
                        Case enmRetCol.E : Return "August"
                        Case enmRetCol.F : Return "September"
                        Case enmRetCol.G : Return "Total"
                    End Select
                ElseIf ReturnPeriod = enmST_Return_Period.October_March Then
                    Select Case Col
                        Case enmRetCol.A : Return "October"
                        Case enmRetCol.B : Return "November"
                        Case enmRetCol.C : Return "December"
                        Case enmRetCol.D : Return "January"
                        Case enmRetCol.E : Return "February"
                        Case enmRetCol.F : Return "March"
                        Case enmRetCol.G : Return "Total"
                    End Select
                Else
                    Select Case Col
                        Case enmRetCol.A : Return "Apr/Oct"
                        Case enmRetCol.B : Return "May/Nov"
                        Case enmRetCol.C : Return "Jun/Dec"
                        Case enmRetCol.D : Return "Jul/Jan"
                        Case enmRetCol.E : Return "Aug/Feb"
                        Case enmRetCol.F : Return "Sep/Mar"
                        Case enmRetCol.G : Return "Total"
                    End Select
                End If
            Else '----QUARTERLY
                ' A quarterly return uses only A and B for its two quarters. C to F are empty so
                ' reports can leave them blank.
                If ReturnPeriod = enmST_Return_Period.April_September Then
                    Select Case Col
                        Case enmRetCol.A : Return "Apr-Jun"
                        Case enmRetCol.B : Return "Jul-Sep"
                        Case enmRetCol.C : Return ""
                        Case enmRetCol.D : Return ""
                        Case enmRetCol.E : Return ""
                        Case enmRetCol.F : Return ""
                        Case enmRetCol.G : Return "Total"
                    End Select
                ElseIf ReturnPeriod = enmST_Return_Period.October_March Then
                    Select Case Col
                        Case enmRetCol.A : Return "Oct-Dec"
                        Case enmRetCol.B : Return "Jan-Mar"
                        Case enmRetCol.C : Return ""
                        Case enmRetCol.D : Return ""
                        Case enmRetCol.E : Return ""
                        Case enmRetCol.F : Return ""
                        Case enmRetCol.G : Return "Total"
                    End Select
                Else
                    Select Case Col
                        Case enmRetCol.A : Return "Apr-Jun/Oct-Dec"
                        Case enmRetCol.B : Return "Jul-Sep/Jan-Mar"
                        Case enmRetCol.C : Return ""
                        Case enmRetCol.D : Return ""
                        Case enmRetCol.E : Return ""
                        Case enmRetCol.F : Return ""
                        Case enmRetCol.G : Return "Total"
                    End Select
                End If
            End If
            ' Reached only when Col is not one of A to G.
            Return "?"
        End Get
    End Property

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
            ProviderCalculator.FinancialYear = m_FinancialYear
            ReceiverCalculator.FinancialYear = m_FinancialYear
        End Set
    End Property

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

    Private WithEvents _ProviderCalculator As clsPartB1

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
        Return False
    End Function

    Public Property ErrorMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal Value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_ErrorMessages = Value
        End Set
    End Property

    Private m_ErrorMessages As System.ComponentModel.BindingList(Of clsValidateInfo)

    Public Property WarningMessages() As System.ComponentModel.BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal Value As System.ComponentModel.BindingList(Of clsValidateInfo))
            m_WarningMessages = Value
        End Set
    End Property
    Private m_WarningMessages As System.ComponentModel.BindingList(Of clsValidateInfo)

End Class
